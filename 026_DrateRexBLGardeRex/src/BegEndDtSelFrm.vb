' Lets a user pick one of many reports, set a date range, program year and list choices, and then
' print it. The constructor takes a report name that picks the help page. Load checks report
' permissions, creates the three report objects, binds the program year list and checks the radio
' button for that name. Each radio button's CheckedChanged handler shows or hides the shared
' inputs and writes its report name into oReportName, which the run button dispatches on, copying
' the inputs into a report object before calling its print method. Two ItemCheck handlers keep the
' check lists consistent, and GetChkdStatus turns the checked items into a comma list.
Imports DrateRex.BL.RIAAReportLogic
Imports System.ComponentModel
Imports System.Windows.Forms
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.Security
Imports System.Data.SqlClient
Imports DrateRex.BL.AlleRix


''' <summary>
''' Dialog that gathers report parameters; a single instance can run any report whose radio button
''' is present, because the selection is tracked by name rather than by control.
''' </summary>
Public Class BegEndDtSelFrm
    Inherits RIAAFormBase
    ''' <summary>
    ''' Report objects are created in Load, not at construction, so they exist only after the
    ''' permission check passes; each report name below is routed to exactly one of these three.
    ''' </summary>
    Private oApplicantReports As ApplicantReports
    Private oClientReports As ClientReports
    Private oStateReports As StateReports
    ''' <summary>
    ''' Name of the selected report. The constructor sets it, every radio handler overwrites it when
    ''' checked, and cmdRunRpt_Click selects the print call by comparing against it, so a new report
    ''' needs a matching name in each of those places.
    ''' </summary>
    Private oReportName As String
    Private oParentForm As Form
    Private bIsLoading As Boolean
    ''' <summary>
    ''' Initialized during construction from the thread's current principal; the implicit conversion
    ''' throws InvalidCastException if that identity is not an RIAAIdentity.
    ''' </summary>
    Private oUser As RIAAIdentity = System.Threading.Thread.CurrentPrincipal.Identity
    Private oAgency As Agency
    Private oProgramYears As ProgramYears

    ''' <summary>
    ''' Designer constructor: no report name is given, so no help keyword is set, Load checks no
    ''' radio button and the run button matches no case until the user picks a report.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Main constructor: the report name chosen by the caller determines both the help page and,
    ''' later in Load, which radio button starts checked.
    ''' </summary>
    Public Sub New(ByVal oform As Form, ByVal oRptName As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        oReportName = oRptName
        oParentForm = oform
        'Add any initialization after the InitializeComponent() call
        Select Case oRptName
            Case "rptClientUnpaidClaimsReport", _
                 "rptApplicationDateReport", _
                "rptClaimsAuditTrail", _
                "rptClientsReceivingAC", _
                "rptApplicantStatusReport", _
                "rptEAPDuplicateSSN", "rptEAPDuplicateNames", _
                "rptEAPDuplicateAddress", "rptSpecialReviewReport", _
                "rptUnobligatedBalanceReport", "rptAppActionsReport", _
                "rptTrashBagsReport", "rptClaimsByDateRange", "rptPaymentProcess"
                Me.HelpKeyword = "Client Reports.htm"
            Case "rptEAPCSBGAnnualReport", _
                 "rptTANFSummer", "rptEAPCountyClaims", _
                  "rptTANFWinter", "rptWeeklyCallIn", _
                  "rptWeeklyPerformance"
                Me.HelpKeyword = "State Reports.htm"
            ' Any name not listed in either group, such as the water program reports, falls back
            ' to the general preview help page.
            Case Else
                Me.HelpKeyword = "Overview to Previewing and Printing a form.htm"

        End Select


    End Sub
    ''' <summary>
    ''' Runs before the form is shown. It creates the report objects and then checks the radio
    ''' button that matches oReportName, so that button's handler lays out the inputs exactly as a
    ''' user click would.
    ''' </summary>
    Private Sub BegEndDtSelFrm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' A user needs at least one of the agency-level or state-level report rights; with neither
        ' the form closes and returns before any report object is created.
        If Not oUser.CanDoThis(RIAAIdentity.RIAAFunctions.ViewReportsAgencyLevel) AndAlso _
          Not oUser.CanDoThis(RIAAIdentity.RIAAFunctions.ViewReportsStateLevel) Then
            Me.Close()
            Exit Sub
        End If

        bIsLoading = True

        oApplicantReports = New ApplicantReports
        oClientReports = New ClientReports
        oStateReports = New StateReports
        oAgency = New Agency(True)
        oProgramYears = New ProgramYears()
        ' The program year combo is made visible while it is bound and given its start value, then
        ' hidden; the radio handlers for reports that need a year show it again.
        cboProgramYear.Visible = True
        Me.BindField(cboProgramYear, "DataSource", oProgramYears, "YearsList")
        cboProgramYear.DisplayMember = "ProgramYear"
        cboProgramYear.ValueMember = "ProgramYear"
        ' Set after DisplayMember and ValueMember so the value is matched against the ProgramYear
        ' column. Reports whose year box stays hidden still read this agency current year when
        ' run.
        cboProgramYear.SelectedValue = oAgency.CurrentProgramYear
        cboProgramYear.Visible = False

        ' Checking a radio button raises its CheckedChanged handler, which loads lists and sets
        ' visibility; a name with no case here leaves every button unchecked.
        Select Case oReportName
            Case "rptClientUnpaidClaimsReport"
                rbClientUnpaidClaimsReport.Checked = True
            Case "rptApplicantStatusReport"
                rbApplicantStatusReport.Checked = True
            Case "rptClientsReceivingAC"
                rbClientsRecvACReport.Checked = True
            Case "rptApplicationDateReport"
                rbApplicationDateReport.Checked = True
            Case "rptApplicantBalanceReport"
                rbApplicantBalanceReport.Checked = True
            Case "rptSpecialReviewReport"
                rbSpecialReviewReport.Checked = True
            Case "rptEAPDuplicateNames"
                rbDupClientRptOnName.Checked = True
            Case "rptEAPDuplicateAddress"
                rbDupClientRptOnAddress.Checked = True
            Case "rptEAPDuplicateSSN"
                rbDupClientRptOnSSN.Checked = True
            Case "rptEAPCountyClaims"
                rbCountyClaimsReport.Checked = True
            Case "rptWeeklyCallIn"
                rbWeeklyCallInReport.Checked = True
                ' Weekday with Sunday first returns 1 to 7, and stepping back that many days plus
                ' one always lands on a Friday two to eight days earlier; on a Wednesday (4) it
                ' goes back 5 days, on a Saturday (7) back 8 days.
                cboStartDt.Value = DateAdd(DateInterval.Day, -(Weekday(Now, FirstDayOfWeek.Sunday) + 1), Now)
            Case "rptTANFSummer"
                rbTANFSummer.Checked = True
            Case "rptTANFWinter"
                rbTANFWinter.Checked = True
            Case "rptEAPCSBGAnnualReport"
                rbEAPCSBGAnnualReport.Checked = True
            Case "rptClaimsAuditTrail"
                rbClaimsAuditTrail.Checked = True
            Case "rptPaymentProcessReport"
                rbPaymentProcess.Checked = True
            Case "rptMatrixAuditTrail"
                rbMatrixAuditTrail.Checked = True
            Case "rptUnobligatedBalanceReport"
                rbUnobligatedBalance.Checked = True
            Case "rptAppActionsReport"
                rbAppActionsReport.Checked = True
            Case "rptTrashBagsReport"
                rbTrashBagsRpt.Checked = True
            Case "rptWaterProgramReport"
                rbWaterProgramRpt.Checked = True
            Case "rptWaterProgramSummaryReport"
                rbWaterProgramSummaryRpt.Checked = True
            Case "rptWaterProgramTotalsReport"
                rbWaterProgramTotalsRpt.Checked = True
            Case "rptClaimsByDateRange"
                rbClaimsByDateRange.Checked = True
            Case "rptClientProgramsReport"
                rbClientPrograms.Checked = True
            Case "rptPaymentProcess"
                rbPaymentProcess.Checked = True
            Case "rptWeeklyPerformance"
                rbWeeklyPerformanceReport.Checked = True
        End Select

        'if the user's license is not on for Region 1 then leave the word County, if not change it to Community
        Dim oUser2 As RIAAIdentity = System.Threading.Thread.CurrentPrincipal.Identity

        ' IIf evaluates both arguments, so Replace always runs; the text changes only when the
        ' license string equals the literal shown, turning every "County" in the label into
        ' "Community".
        rbCountyClaimsReport.Text = IIf(oUser2.UserLicense.Equals("EvvaRex"), Replace(rbCountyClaimsReport.Text, "County", "Community"), rbCountyClaimsReport.Text)

        bIsLoading = False

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Copies the current inputs into the report object that owns oReportName and calls its print
    ''' method with the form's parent form. Working runs first, and the Finally block ensures
    ''' NotWorking runs even when a print call throws.
    ''' </summary>
    Private Sub cmdRunRpt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdRunRpt.Click
        Try
            Working()

            Select Case oReportName
                Case "rptClientUnpaidClaimsReport"
                    oApplicantReports.FromDate = cboStartDt.Value
                    oApplicantReports.ToDate = cboEndDt.Value
                    oApplicantReports.PrintClientUnpaidClaimsReport(Me.ParentForm)

                Case "rptApplicantStatusReport"
                    ' The Integer count converts to Boolean, so any count other than zero means at
                    ' least one status is checked.
                    If cbo1.CheckedItems.Count Then
                        oClientReports.FromDate = cboStartDt.Value
                        oClientReports.ToDate = cboEndDt.Value
                        ' cbo1 was filled with status codes by the status report's radio handler;
                        ' GetChkdStatus sends them as a comma list such as "2,5".
                        oClientReports.EAPStati = GetChkdStatus(cbo1)
                        oClientReports.PrintApplicantStatusReport(Me.ParentForm)
                    Else
                        MessageBox.Show("You must select at least one status item to report on.")
                    End If
                Case "rptClientsReceivingAC"
                    oClientReports.FromDate = cboStartDt.Value
                    oClientReports.ToDate = cboEndDt.Value
                    oClientReports.PrintClientsReceivingACReport(Me.ParentForm)
                Case "rptApplicationDateReport"
                    oApplicantReports.FromDate = cboStartDt.Value
                    oApplicantReports.ToDate = cboEndDt.Value
                    ' This report is run with program year 0 and the year box stays hidden for it.
                    oApplicantReports.ProgramYear = 0
                    ' The order checkbox is visible only for the application date and balance
                    ' reports, and it picks between the two sort keys "location" and "date".
                    If Me.chkOrderByLocation.Checked Then
                        oApplicantReports.SortOrder = "location"
                    Else
                        oApplicantReports.SortOrder = "date"
                    End If
                    ' Checked remote locations from cbo1 as a comma list; if nothing is checked
                    ' the list is an empty string and is passed on unchanged.
                    oApplicantReports.AgencyLoci = GetChkdStatus(cbo1)
                    oApplicantReports.PrintApplicationDateReport(Me.ParentForm)
                Case "rptClaimsByDateRange"
                    oApplicantReports.FromDate = cboStartDt.Value
                    oApplicantReports.ToDate = cboEndDt.Value
                    ' Claims by date range always uses this fixed sort, since its radio handler
                    ' leaves the order checkbox hidden.
                    oApplicantReports.SortOrder = "dteClaim, HOHName"
                    oApplicantReports.AgencyLoci = GetChkdStatus(cbo1)
                    oApplicantReports.PrintClaimsByDateRange(Me.ParentForm)
                Case "rptApplicantBalanceReport"
                    oApplicantReports.FromDate = cboStartDt.Value
                    oApplicantReports.ToDate = cboEndDt.Value
                    oApplicantReports.ProgramYear = cboProgramYear.SelectedValue
                    If Me.chkOrderByLocation.Checked Then
                        oApplicantReports.SortOrder = "location"
                    Else
                        oApplicantReports.SortOrder = "date"
                    End If
                    oApplicantReports.AgencyLoci = GetChkdStatus(cbo1)
                    oApplicantReports.PrintApplicantBalanceReport(Me.ParentForm, 0)
                Case "rptSpecialReviewReport"
                    oClientReports.FromDate = cboStartDt.Value
                    oClientReports.ToDate = cboEndDt.Value
                    oClientReports.ProgramYear = 0
                    oClientReports.SpecialReview = True
                    oClientReports.PrintSpecialReviewApplicationsReport(Me.ParentForm)
                ' The three duplicate reports share one print method and are told apart by
                ' DuplicateReportOn; no dates are set because their handlers disable the date
                ' pickers.
                Case "rptEAPDuplicateNames"
                    oClientReports.DuplicateReportOn = "rptEAPDuplicateNames"
                    oClientReports.PrintPossibleDuplicateClientsReport(Me.ParentForm)
                Case "rptEAPDuplicateAddress"
                    oClientReports.DuplicateReportOn = "rptEAPDuplicateAddress"
                    oClientReports.PrintPossibleDuplicateClientsReport(Me.ParentForm)
                Case "rptEAPDuplicateSSN"
                    oClientReports.DuplicateReportOn = "rptEAPDuplicateSSN"
                    oClientReports.PrintPossibleDuplicateClientsReport(Me.ParentForm)
                Case "rptEAPCountyClaims"
                    oStateReports.FromDate = cboStartDt.Value
                    oStateReports.ToDate = cboEndDt.Value
                    oStateReports.ProgramYear = cboProgramYear.SelectedValue
                    oStateReports.PrintEAPCountyClaimsReport(Me.ParentForm)
                Case "rptWeeklyCallIn"
                    ' The start picker holds the report ending date here, and the week runs six
                    ' days back from it, inclusive. With the Friday default from Load, for example
                    ' Friday the 14th, FromDate is Saturday the 8th.
                    oStateReports.FromDate = DateAdd(DateInterval.Day, -6, cboStartDt.Value)
                    oStateReports.ToDate = cboStartDt.Value
                    ' The end picker is relabeled as the projected program ending date for this
                    ' report and is passed separately as ExtraDate.
                    oStateReports.ExtraDate = cboEndDt.Value
                    oStateReports.ProgramYear = cboProgramYear.SelectedValue
                    oStateReports.PrintEAPWeeklyCallInReport(Me.ParentForm)
                Case "rptWeeklyPerformance"
                    oStateReports.FromDate = DateAdd(DateInterval.Day, -6, cboStartDt.Value)
                    oStateReports.ToDate = cboStartDt.Value
                    oStateReports.ExtraDate = cboEndDt.Value
                    oStateReports.ProgramYear = cboProgramYear.SelectedValue
                    oStateReports.PrintEAPWeeklyPerformanceReport(Me.ParentForm)
                Case "rptTANFWinter", "rptTANFSummer"
                    oStateReports.FromDate = cboStartDt.Value
                    oStateReports.ToDate = cboEndDt.Value
                    ' Winter and summer share one print method, and the report name itself tells
                    ' it which season to produce.
                    oStateReports.WhichReport = oReportName
                    oStateReports.PrintEAPTANFWinterOrSummerReport(Me.ParentForm)
                Case "rptEAPCSBGAnnualReport"
                    oStateReports.FromDate = cboStartDt.Value
                    oStateReports.ToDate = cboEndDt.Value
                    oStateReports.ProgramYear = cboProgramYear.SelectedValue
                    ' cbEAPOnly is shown only while the annual report is selected. Its program
                    ' year comes from the hidden combo, so it is the agency current year unless
                    ' another report's view was used to change it.
                    oStateReports.EAPOnly = cbEAPOnly.Checked
                    oStateReports.PrintEAPCSBGAnnualReport(Me.ParentForm)
                Case "rptClaimsAuditTrail"
                    oClientReports.FromDate = cboStartDt.Value
                    oClientReports.ToDate = cboEndDt.Value
                    oClientReports.PrintClaimsAuditTrailReport(Me.ParentForm, 0)
                Case "rptMatrixAuditTrail"
                    oClientReports.FromDate = cboStartDt.Value
                    oClientReports.ToDate = cboEndDt.Value
                    oClientReports.PrintMatrixAuditTrailReport(Me.ParentForm, 0)
                Case "rptUnobligatedBalanceReport"
                    oClientReports.FromDate = cboStartDt.Value
                    oClientReports.ToDate = cboEndDt.Value
                    oClientReports.ProgramYear = cboProgramYear.SelectedValue
                    ' The denial checkbox state is passed straight through as the print method's
                    ' second argument.
                    oClientReports.PrintUnobligatedBalanceReport(Me.ParentForm, Me.chkDenial.Checked)
                Case "rptAppActionsReport"
                    oApplicantReports.FromDate = cboStartDt.Value
                    oApplicantReports.ToDate = cboEndDt.Value

                    ' For this report, locations come from cbo2 and cbo1 holds the action list.
                    oApplicantReports.AgencyLoci = GetChkdStatus(cbo2)
                    oApplicantReports.ProgramYear = cboProgramYear.SelectedValue
                    Dim oct As Integer
                    ' Only the first checked action is used, and the ItemCheck handler keeps at
                    ' most one checked. With none checked, nothing prints.
                    If cbo1.CheckedItems.Count = 0 Then
                        MessageBox.Show("You must select an action to report on.")
                        Exit Select
                    End If
                    ' The loop stops after the first checked item, taking its ActionKey from the
                    ' row behind the DataRowView.
                    For oct = 0 To cbo1.CheckedItems.Count - 1
                        oApplicantReports.ActionKey = CType(cbo1.CheckedItems(oct), DataRowView).Row.Item("ActionKey")
                        Exit For
                    Next
                    'now we need to get the action key text
                    For oct = 0 To cbo1.Items.Count - 1
                        ' Both sides are Objects, so this = is a late-bound comparison of the row
                        ' values.
                        If CType(cbo1.Items(oct), DataRowView).Row.Item("ActionKey") = oApplicantReports.ActionKey Then
                            oApplicantReports.Action = CType(cbo1.Items(oct), DataRowView).Row.Item("ActionDescription")
                            Exit For
                        End If
                    Next
                    oApplicantReports.PrintAppActionsReport(Me.ParentForm)
                Case "rptTrashBagsReport"
                    oApplicantReports.FromDate = cboStartDt.Value
                    oApplicantReports.ToDate = cboEndDt.Value
                    oApplicantReports.PrintTrashBagsReport(Me.ParentForm)
                    ' Bags and stickers print one after the other from a single click; if the
                    ' first throws, the Catch reports it and the stickers report is not printed.
                    oApplicantReports.PrintTrashStickersReport(Me.ParentForm)
                Case "rptWaterProgramReport"
                    oApplicantReports.FromDate = cboStartDt.Value
                    oApplicantReports.ToDate = cboEndDt.Value
                    oApplicantReports.PrintWaterProgramReport(Me.ParentForm)
                Case "rptWaterProgramSummaryReport"
                    oApplicantReports.FromDate = cboStartDt.Value
                    oApplicantReports.ToDate = cboEndDt.Value
                    oApplicantReports.PrintWaterProgramSummaryReport(Me.ParentForm)
                Case "rptWaterProgramTotalsReport"
                    oApplicantReports.FromDate = cboStartDt.Value
                    oApplicantReports.ToDate = cboEndDt.Value
                    oApplicantReports.PrintWaterProgramTotalsReport(Me.ParentForm)
                Case "rptClientProgramsReport"
                    oApplicantReports.FromDate = cboStartDt.Value
                    oApplicantReports.ToDate = cboEndDt.Value
                    oApplicantReports.PrintClientProgramsReport(Me.ParentForm)
                Case "rptPaymentProcess"
                    ' Only the program year is passed here, which is why the payment process
                    ' handler hides both date pickers.
                    oClientReports.ProgramYear = cboProgramYear.SelectedValue
                    oClientReports.PrintPaymentProcessReport(Me.ParentForm)
            End Select
        Catch ex As Exception
            ' Any exception from setting values or printing is shown as a message and the dialog
            ' stays open so the user can adjust inputs and retry.
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        Finally
            NotWorking()
        End Try
    End Sub

    ''' <summary>
    ''' Builds a comma-separated list from the ValueMember field of each checked item by late-bound
    ''' indexing by column name. An item whose value is -1 stands for "all" and expands to every
    ''' item whose value is not -1. For example, checked values 3 and 7 give ",3,7", which trims to
    ''' "3,7"; nothing checked gives an empty string.
    ''' </summary>
    Private Function GetChkdStatus(ByRef clBox As CheckedListBox) As String
        Dim oItem As Object, oAll As Object
        Dim sReturn As String = ""
        Dim ValueMemb As String = ""

        ValueMemb = clBox.ValueMember

        For Each oItem In clBox.CheckedItems
            If oItem(ValueMemb) = -1 Then
                For Each oAll In clBox.Items
                    If oAll(ValueMemb) <> -1 Then
                        sReturn &= "," & oAll(ValueMemb)
                    End If
                Next
            Else
                sReturn &= "," & oItem(ValueMemb)
            End If
        Next

        ' Every value is appended with a leading comma, so trimming removes the first one; Trim
        ' would also strip a trailing comma, but none is ever appended.
        sReturn = sReturn.Trim(",")

        Return sReturn

    End Function

    ''' <summary>
    ''' Sets every item to the same check state. Each SetItemChecked call raises the list's
    ''' ItemCheck handler; when unchecking, that only clears items that are already clear. The shown
    ''' code calls it only to clear lists when a report is deselected.
    ''' </summary>
    Private Sub SetChkdStatus(ByRef clBox As CheckedListBox, Optional ByVal bOn As Boolean = False)
        Dim ict As Integer
        For ict = 0 To clBox.Items.Count - 1
            clBox.SetItemChecked(ict, bOn)
        Next
    End Sub
    ''' <summary>
    ''' Fills cbo1 with status codes and shows its group box. Deselecting clears every check first,
    ''' so statuses do not carry over to another report that reuses cbo1.
    ''' </summary>
    Private Sub rbApplicantStatusReport_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbApplicantStatusReport.CheckedChanged
        If rbApplicantStatusReport.Checked Then
            oClientReports.LoadCodesListBox(cbo1)
            cbo1.Enabled = True
            grp1.Visible = True
            grp1.Text = "Select a status..."
            oReportName = "rptApplicantStatusReport"
        Else
            SetChkdStatus(cbo1, False)
            cbo1.Enabled = False
            grp1.Text = ""
            grp1.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Reuses cbo1 for remote locations and shows the order checkbox. The Else branch clears and
    ''' hides both, because the status, claims and actions reports load their own items into the
    ''' same list.
    ''' </summary>
    Private Sub rbApplicationDateReport_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbApplicationDateReport.CheckedChanged
        If rbApplicationDateReport.Checked Then
            oApplicantReports.LoadCodesListBox(cbo1)
            cbo1.Enabled = True
            grp1.Visible = True
            grp1.Text = "Remote locations..."
            chkOrderByLocation.Enabled = True
            chkOrderByLocation.Visible = True
            oReportName = "rptApplicationDateReport"
        Else
            SetChkdStatus(cbo1, False)
            cbo1.Enabled = False
            grp1.Visible = False
            grp1.Text = ""
            chkOrderByLocation.Enabled = False
            chkOrderByLocation.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Shows the order checkbox and program year box, both of which this report reads when it runs.
    ''' </summary>
    Private Sub rbApplicantBalanceReport_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbApplicantBalanceReport.CheckedChanged
        If rbApplicantBalanceReport.Checked Then
            chkOrderByLocation.Enabled = True
            chkOrderByLocation.Visible = True
            LblProgramYear.Visible = True
            cboProgramYear.Visible = True
            oReportName = "rptApplicantBalanceReport"
        Else
            chkOrderByLocation.Enabled = False
            chkOrderByLocation.Visible = False
            LblProgramYear.Visible = False
            cboProgramYear.Visible = False
        End If

    End Sub

    Private Sub rbClientUnpaidClaimsReport_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbClientUnpaidClaimsReport.CheckedChanged
        If rbClientUnpaidClaimsReport.Checked Then
            oReportName = "rptClientUnpaidClaimsReport"
        End If
    End Sub

    Private Sub rbClientsRecvACReport_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbClientsRecvACReport.CheckedChanged
        If rbClientsRecvACReport.Checked Then
            oReportName = "rptClientsReceivingAC"
        End If
    End Sub


    ''' <summary>
    ''' ItemCheck fires before the state changes, so CheckedItems does not yet include the item
    ''' being checked. Index 0 is treated as the all entry: checking or unchecking it clears every
    ''' other item. For the other indices, checking one clears index 0, and in actions mode it
    ''' instead clears whichever item is already checked, keeping at most one.
    ''' </summary>
    Private Sub cbo1_ItemChecked(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles cbo1.ItemCheck
        ' if it's app actions then some other choice
        If e.Index <> 0 Then
            If Me.rbAppActionsReport.Checked Then
                If e.NewValue = CheckState.Checked Then
                    If Me.cbo1.CheckedItems.Count > 0 Then
                        ' This nested SetItemChecked raises ItemCheck again for that index with
                        ' Unchecked, which passes through the handler without further changes.
                        Me.cbo1.SetItemChecked(Me.cbo1.CheckedIndices(0), False)
                    End If
                End If
            Else 'all others, is not app actions, then uncheck all
                If e.NewValue = CheckState.Checked Then
                    If cbo1.GetItemChecked(0) Then
                        cbo1.SetItemChecked(0, False)
                    End If
                End If
            End If
        Else
            Dim ict As Integer
            ' This test is always true in this branch, because e.Index is 0 here.
            If e.Index = 0 Then
                For ict = 1 To cbo1.Items.Count - 1
                    cbo1.SetItemChecked(ict, False)
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same all-entry rule as cbo1 but without the single-choice mode: index 0 excludes the rest,
    ''' and any other item clears index 0. cbo2 holds remote locations for the actions report.
    ''' </summary>
    Private Sub cbo2_ItemChecked(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles cbo2.ItemCheck
        If e.Index <> 0 Then
            If e.NewValue = CheckState.Checked Then
                If cbo2.GetItemChecked(0) Then
                    cbo2.SetItemChecked(0, False)
                End If
            End If
        Else
            Dim ict As Integer
            If e.Index = 0 Then
                For ict = 1 To cbo2.Items.Count - 1
                    cbo2.SetItemChecked(ict, False)
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' The duplicate reports take no dates, so the pickers and labels are disabled while this one
    ''' is selected and re-enabled when it is deselected; the other two duplicate handlers do the
    ''' same.
    ''' </summary>
    Private Sub rbDupClientRptOnSSN_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbDupClientRptOnSSN.CheckedChanged
        If rbDupClientRptOnSSN.Checked Then
            oReportName = "rptEAPDuplicateSSN"
            cboEndDt.Enabled = False
            cboStartDt.Enabled = False
            lblStartDt.Enabled = False
            lblEndDt.Enabled = False
        Else
            cboEndDt.Enabled = True
            cboStartDt.Enabled = True
            lblStartDt.Enabled = True
            lblEndDt.Enabled = True
        End If

    End Sub

    Private Sub rbDupClientRptOnName_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbDupClientRptOnName.CheckedChanged
        If rbDupClientRptOnName.Checked Then
            oReportName = "rptEAPDuplicateNames"
            cboEndDt.Enabled = False
            cboStartDt.Enabled = False
            lblStartDt.Enabled = False
            lblEndDt.Enabled = False
        Else
            cboEndDt.Enabled = True
            cboStartDt.Enabled = True
            lblStartDt.Enabled = True
            lblEndDt.Enabled = True
        End If

    End Sub

    Private Sub rbDupClientRptOnAddress_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbDupClientRptOnAddress.CheckedChanged
        If rbDupClientRptOnAddress.Checked Then
            oReportName = "rptEAPDuplicateAddress"
            cboEndDt.Enabled = False
            cboStartDt.Enabled = False
            lblStartDt.Enabled = False
            lblEndDt.Enabled = False
        Else
            cboEndDt.Enabled = True
            cboStartDt.Enabled = True
            lblStartDt.Enabled = True
            lblEndDt.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' The program year controls are shared by several reports; each selection's handler shows them
    ''' and its Else branch hides them again.
    ''' </summary>
    Private Sub rbCountyClaimsReport_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbCountyClaimsReport.CheckedChanged
        If rbCountyClaimsReport.Checked Then
            LblProgramYear.Visible = True
            cboProgramYear.Visible = True
            oReportName = "rptEAPCountyClaims"
        Else
            LblProgramYear.Visible = False
            cboProgramYear.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Relabels the two pickers to match how cmdRunRpt_Click uses them for this report: the start
    ''' picker is the week's ending date and the end picker is passed as ExtraDate. The Else branch
    ''' restores the default labels.
    ''' </summary>
    Private Sub rbWeeklyCallInReport_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbWeeklyCallInReport.CheckedChanged
        If rbWeeklyCallInReport.Checked Then
            lblStartDt.Text = "Report Ending Date"
            lblEndDt.Text = "Projected Program Ending Date"
            LblProgramYear.Visible = True
            cboProgramYear.Visible = True
            oReportName = "rptWeeklyCallIn"
        Else
            lblStartDt.Text = "Start Date"
            lblEndDt.Text = "End Date"
            LblProgramYear.Visible = False
            cboProgramYear.Visible = False
        End If


    End Sub
    ''' <summary>
    ''' Same layout as the weekly call-in report, since both send the same three dates and program
    ''' year.
    ''' </summary>
    Private Sub rbWeeklyPerformanceReport_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbWeeklyPerformanceReport.CheckedChanged
        If rbWeeklyPerformanceReport.Checked Then
            lblStartDt.Text = "Report Ending Date"
            lblEndDt.Text = "Projected Program Ending Date"
            LblProgramYear.Visible = True
            cboProgramYear.Visible = True
            oReportName = "rptWeeklyPerformance"
        Else
            lblStartDt.Text = "Start Date"
            lblEndDt.Text = "End Date"
            LblProgramYear.Visible = False
            cboProgramYear.Visible = False
        End If


    End Sub
    Private Sub rbTANFWinter_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbTANFWinter.CheckedChanged
        If rbTANFWinter.Checked Then
            oReportName = "rptTANFWinter"
        End If
    End Sub

    Private Sub rbTANFSummer_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbTANFSummer.CheckedChanged
        If rbTANFSummer.Checked Then
            oReportName = "rptTANFSummer"
        End If

    End Sub
    ''' <summary>
    ''' Both branches make the date labels and pickers visible and enabled, undoing the disabling
    ''' and hiding that the duplicate and payment process reports apply. Only cbEAPOnly's visibility
    ''' differs.
    ''' </summary>
    Private Sub rbEAPCSBGAnnualReport_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbEAPCSBGAnnualReport.CheckedChanged
        If rbEAPCSBGAnnualReport.Checked Then
            lblStartDt.Visible = True
            cboStartDt.Enabled = True
            cboStartDt.Visible = True
            lblEndDt.Visible = True
            cboEndDt.Enabled = True
            cboEndDt.Visible = True
            Me.cbEAPOnly.Visible = True
            LblProgramYear.Visible = False
            cboProgramYear.Visible = False
            oReportName = "rptEAPCSBGAnnualReport"
        Else
            lblStartDt.Visible = True
            cboStartDt.Enabled = True
            cboStartDt.Visible = True
            lblEndDt.Visible = True
            cboEndDt.Enabled = True
            cboEndDt.Visible = True
            Me.cbEAPOnly.Visible = False
            LblProgramYear.Visible = False
            cboProgramYear.Visible = False

        End If


    End Sub
    Private Sub rbClaimsAuditTrail_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbClaimsAuditTrail.CheckedChanged
        If rbClaimsAuditTrail.Checked Then
            oReportName = "rptClaimsAuditTrail"
        End If
    End Sub

    Private Sub rbSpecialReviewReport_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbSpecialReviewReport.CheckedChanged
        If rbSpecialReviewReport.Checked Then
            oReportName = "rptSpecialReviewReport"
        End If
    End Sub

    ''' <summary>
    ''' Fills cbo1 with actions and cbo2 with remote locations, and shows the program year. When
    ''' deselected, both lists are cleared and hidden, and the program year box is hidden.
    ''' </summary>
    Private Sub rbAppActionsReport_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbAppActionsReport.CheckedChanged
        If rbAppActionsReport.Checked Then
            oApplicantReports.LoadActionsListBox(cbo1)
            cbo1.Enabled = True
            grp1.Visible = True
            grp1.Text = "Select an action..."
            oApplicantReports.LoadCodesListBox(cbo2)
            cbo2.Enabled = True
            grp2.Visible = True
            grp2.Text = "Remote locations..."
            LblProgramYear.Visible = True
            cboProgramYear.Visible = True
            oReportName = "rptAppActionsReport"
        Else
            SetChkdStatus(cbo1, False)
            cbo1.Enabled = False
            grp1.Visible = False
            grp1.Text = ""
            SetChkdStatus(cbo2, False)
            cbo2.Enabled = False
            grp2.Visible = False
            grp2.Text = ""
            LblProgramYear.Visible = False
            cboProgramYear.Visible = False
        End If

    End Sub

    Private Sub rbTrashBagsRpt_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbTrashBagsRpt.CheckedChanged
        If rbTrashBagsRpt.Checked Then
            oReportName = "rptTrashBagsReport"
        End If
    End Sub

    Private Sub rbWaterProgramRpt_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbWaterProgramRpt.CheckedChanged
        If rbWaterProgramRpt.Checked Then
            oReportName = "rptWaterProgramReport"
        End If

    End Sub

    Private Sub rbUnobligatedBalance_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbUnobligatedBalance.CheckedChanged
        If rbUnobligatedBalance.Checked Then
            LblProgramYear.Visible = True
            cboProgramYear.Visible = True
            oReportName = "rptUnobligatedBalanceReport"
        Else
            LblProgramYear.Visible = False
            cboProgramYear.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Loads locations into cbo1 like the application date report. The order checkbox is shown and
    ''' then hidden again, so it stays hidden and the run uses the fixed claim sort.
    ''' </summary>
    Private Sub rbClaimsByDateRange_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbClaimsByDateRange.CheckedChanged
        If rbClaimsByDateRange.Checked Then
            oApplicantReports.LoadCodesListBox(cbo1)
            cbo1.Enabled = True
            grp1.Visible = True
            grp1.Text = "Remote locations..."
            chkOrderByLocation.Enabled = True
            chkOrderByLocation.Visible = True

            oReportName = "rptClaimsByDateRange"
            chkOrderByLocation.Visible = False

        Else
            SetChkdStatus(cbo1, False)
            cbo1.Enabled = False
            grp1.Visible = False
            grp1.Text = ""
            chkOrderByLocation.Enabled = False
            chkOrderByLocation.Visible = False
        End If

    End Sub


    Private Sub rbWaterProgramSummaryRpt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbWaterProgramSummaryRpt.CheckedChanged
        If rbWaterProgramSummaryRpt.Checked Then
            oReportName = "rptWaterProgramSummaryReport"
        End If
    End Sub

    Private Sub rbWaterProgramTotalsrpt_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbWaterProgramTotalsRpt.CheckedChanged
        If rbWaterProgramTotalsRpt.Checked Then
            oReportName = "rptWaterProgramTotalsReport"
        End If
    End Sub

    Private Sub rbClientPrograms_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbClientPrograms.CheckedChanged
        If rbClientPrograms.Checked Then
            oReportName = "rptClientProgramsReport"
        End If
    End Sub

    Private Sub rbMatrixAuditTrail_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbMatrixAuditTrail.CheckedChanged
        If rbMatrixAuditTrail.Checked Then
            oReportName = "rptMatrixAuditTrail"
        End If
    End Sub

    ''' <summary>
    ''' This report uses only the program year, so the date labels and pickers are hidden while it
    ''' is selected and shown again when it is deselected.
    ''' </summary>
    Private Sub rbPaymentProcess_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbPaymentProcess.CheckedChanged
        If rbPaymentProcess.Checked Then
            LblProgramYear.Visible = True
            cboProgramYear.Visible = True
            lblStartDt.Visible = False
            cboStartDt.Visible = False
            lblEndDt.Visible = False
            cboEndDt.Visible = False
            oReportName = "rptPaymentProcess"
        Else
            LblProgramYear.Visible = False
            cboProgramYear.Visible = False
            lblStartDt.Visible = True
            cboStartDt.Visible = True
            lblEndDt.Visible = True
            cboEndDt.Visible = True

        End If
    End Sub
End Class
