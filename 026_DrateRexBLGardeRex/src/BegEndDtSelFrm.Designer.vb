<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BegEndDtSelFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents rbWeeklyPerformanceReport As System.Windows.Forms.RadioButton
    Friend WithEvents rbPaymentProcess As System.Windows.Forms.RadioButton
    Friend WithEvents chkDenial As System.Windows.Forms.CheckBox
    Friend WithEvents lblStartDt As System.Windows.Forms.Label
    Friend WithEvents lblEndDt As System.Windows.Forms.Label
    Friend WithEvents cmdRunRpt As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbApplicationDateReport As System.Windows.Forms.RadioButton
    Friend WithEvents rbClientUnpaidClaimsReport As System.Windows.Forms.RadioButton
    Friend WithEvents rbClientsRecvACReport As System.Windows.Forms.RadioButton
    Friend WithEvents rbApplicantStatusReport As System.Windows.Forms.RadioButton
    Friend WithEvents rbSpecialReviewReport As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rbDupClientRptOnName As System.Windows.Forms.RadioButton
    Friend WithEvents rbDupClientRptOnAddress As System.Windows.Forms.RadioButton
    Friend WithEvents rbDupClientRptOnSSN As System.Windows.Forms.RadioButton
    Friend WithEvents cboStartDt As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents cboEndDt As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents rbCountyClaimsReport As System.Windows.Forms.RadioButton
    Friend WithEvents rbWeeklyCallInReport As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents rbTANFSummer As System.Windows.Forms.RadioButton
    Friend WithEvents rbTANFWinter As System.Windows.Forms.RadioButton
    Friend WithEvents rbEAPCSBGAnnualReport As System.Windows.Forms.RadioButton
    Friend WithEvents rbClaimsAuditTrail As System.Windows.Forms.RadioButton
    Friend WithEvents rbUnobligatedBalance As System.Windows.Forms.RadioButton
    Friend WithEvents chkOrderByLocation As System.Windows.Forms.CheckBox
    Friend WithEvents rbAppActionsReport As System.Windows.Forms.RadioButton
    Friend WithEvents rbTrashBagsRpt As System.Windows.Forms.RadioButton
    Friend WithEvents rbWaterProgramRpt As System.Windows.Forms.RadioButton
    Friend WithEvents rbApplicantBalanceReport As System.Windows.Forms.RadioButton
    Friend WithEvents cbo1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents cbo2 As System.Windows.Forms.CheckedListBox
    Friend WithEvents grp1 As System.Windows.Forms.GroupBox
    Friend WithEvents grp2 As System.Windows.Forms.GroupBox
    Friend WithEvents rbClaimsByDateRange As System.Windows.Forms.RadioButton
    Friend WithEvents LblProgramYear As System.Windows.Forms.Label
    Friend WithEvents cboProgramYear As System.Windows.Forms.ComboBox
    Friend WithEvents rbWaterProgramTotalsRpt As System.Windows.Forms.RadioButton
    Friend WithEvents rbWaterProgramSummaryRpt As System.Windows.Forms.RadioButton
    Friend WithEvents cbEAPOnly As System.Windows.Forms.CheckBox
    Friend WithEvents rbClientPrograms As System.Windows.Forms.RadioButton
    Friend WithEvents rbMatrixAuditTrail As System.Windows.Forms.RadioButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DateButton5 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim DateButton6 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BegEndDtSelFrm))
        Me.lblStartDt = New System.Windows.Forms.Label
        Me.lblEndDt = New System.Windows.Forms.Label
        Me.cmdRunRpt = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkDenial = New System.Windows.Forms.CheckBox
        Me.rbPaymentProcess = New System.Windows.Forms.RadioButton
        Me.rbWeeklyPerformanceReport = New System.Windows.Forms.RadioButton
        Me.rbMatrixAuditTrail = New System.Windows.Forms.RadioButton
        Me.rbClientPrograms = New System.Windows.Forms.RadioButton
        Me.rbWaterProgramTotalsRpt = New System.Windows.Forms.RadioButton
        Me.rbWaterProgramSummaryRpt = New System.Windows.Forms.RadioButton
        Me.rbClaimsByDateRange = New System.Windows.Forms.RadioButton
        Me.rbApplicantBalanceReport = New System.Windows.Forms.RadioButton
        Me.rbTrashBagsRpt = New System.Windows.Forms.RadioButton
        Me.rbAppActionsReport = New System.Windows.Forms.RadioButton
        Me.rbClaimsAuditTrail = New System.Windows.Forms.RadioButton
        Me.rbEAPCSBGAnnualReport = New System.Windows.Forms.RadioButton
        Me.rbTANFSummer = New System.Windows.Forms.RadioButton
        Me.rbTANFWinter = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.rbDupClientRptOnAddress = New System.Windows.Forms.RadioButton
        Me.rbDupClientRptOnName = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.rbApplicantStatusReport = New System.Windows.Forms.RadioButton
        Me.rbCountyClaimsReport = New System.Windows.Forms.RadioButton
        Me.rbApplicationDateReport = New System.Windows.Forms.RadioButton
        Me.rbClientUnpaidClaimsReport = New System.Windows.Forms.RadioButton
        Me.rbClientsRecvACReport = New System.Windows.Forms.RadioButton
        Me.rbSpecialReviewReport = New System.Windows.Forms.RadioButton
        Me.rbUnobligatedBalance = New System.Windows.Forms.RadioButton
        Me.rbWaterProgramRpt = New System.Windows.Forms.RadioButton
        Me.rbDupClientRptOnSSN = New System.Windows.Forms.RadioButton
        Me.rbWeeklyCallInReport = New System.Windows.Forms.RadioButton
        Me.grp1 = New System.Windows.Forms.GroupBox
        Me.cbo1 = New System.Windows.Forms.CheckedListBox
        Me.cboStartDt = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.cboEndDt = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.grp2 = New System.Windows.Forms.GroupBox
        Me.cbo2 = New System.Windows.Forms.CheckedListBox
        Me.chkOrderByLocation = New System.Windows.Forms.CheckBox
        Me.LblProgramYear = New System.Windows.Forms.Label
        Me.cboProgramYear = New System.Windows.Forms.ComboBox
        Me.cbEAPOnly = New System.Windows.Forms.CheckBox
        Me.GroupBox1.SuspendLayout()
        Me.grp1.SuspendLayout()
        CType(Me.cboStartDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEndDt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp2.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkIsDirty
        '
        Me.chkIsDirty.TabIndex = 0
        '
        'lblStartDt
        '
        Me.lblStartDt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartDt.Location = New System.Drawing.Point(270, 397)
        Me.lblStartDt.Name = "lblStartDt"
        Me.lblStartDt.Size = New System.Drawing.Size(170, 16)
        Me.lblStartDt.TabIndex = 4
        Me.lblStartDt.Text = "Start Date"
        Me.lblStartDt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEndDt
        '
        Me.lblEndDt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndDt.Location = New System.Drawing.Point(270, 421)
        Me.lblEndDt.Name = "lblEndDt"
        Me.lblEndDt.Size = New System.Drawing.Size(170, 16)
        Me.lblEndDt.TabIndex = 6
        Me.lblEndDt.Text = "End Date"
        Me.lblEndDt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdRunRpt
        '
        Me.cmdRunRpt.Location = New System.Drawing.Point(381, 540)
        Me.cmdRunRpt.Name = "cmdRunRpt"
        Me.cmdRunRpt.Size = New System.Drawing.Size(75, 23)
        Me.cmdRunRpt.TabIndex = 11
        Me.cmdRunRpt.Text = "Run Report"
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(461, 540)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 12
        Me.cmdCancel.Text = "Cancel"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkDenial)
        Me.GroupBox1.Controls.Add(Me.rbPaymentProcess)
        Me.GroupBox1.Controls.Add(Me.rbWeeklyPerformanceReport)
        Me.GroupBox1.Controls.Add(Me.rbMatrixAuditTrail)
        Me.GroupBox1.Controls.Add(Me.rbClientPrograms)
        Me.GroupBox1.Controls.Add(Me.rbWaterProgramTotalsRpt)
        Me.GroupBox1.Controls.Add(Me.rbWaterProgramSummaryRpt)
        Me.GroupBox1.Controls.Add(Me.rbClaimsByDateRange)
        Me.GroupBox1.Controls.Add(Me.rbApplicantBalanceReport)
        Me.GroupBox1.Controls.Add(Me.rbTrashBagsRpt)
        Me.GroupBox1.Controls.Add(Me.rbAppActionsReport)
        Me.GroupBox1.Controls.Add(Me.rbClaimsAuditTrail)
        Me.GroupBox1.Controls.Add(Me.rbEAPCSBGAnnualReport)
        Me.GroupBox1.Controls.Add(Me.rbTANFSummer)
        Me.GroupBox1.Controls.Add(Me.rbTANFWinter)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.rbDupClientRptOnAddress)
        Me.GroupBox1.Controls.Add(Me.rbDupClientRptOnName)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.rbApplicantStatusReport)
        Me.GroupBox1.Controls.Add(Me.rbCountyClaimsReport)
        Me.GroupBox1.Controls.Add(Me.rbApplicationDateReport)
        Me.GroupBox1.Controls.Add(Me.rbClientUnpaidClaimsReport)
        Me.GroupBox1.Controls.Add(Me.rbClientsRecvACReport)
        Me.GroupBox1.Controls.Add(Me.rbSpecialReviewReport)
        Me.GroupBox1.Controls.Add(Me.rbUnobligatedBalance)
        Me.GroupBox1.Controls.Add(Me.rbWaterProgramRpt)
        Me.GroupBox1.Controls.Add(Me.rbDupClientRptOnSSN)
        Me.GroupBox1.Controls.Add(Me.rbWeeklyCallInReport)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(528, 373)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select a report to print...."
        '
        'chkDenial
        '
        Me.chkDenial.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkDenial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDenial.Location = New System.Drawing.Point(32, 344)
        Me.chkDenial.Name = "chkDenial"
        Me.chkDenial.Size = New System.Drawing.Size(168, 20)
        Me.chkDenial.TabIndex = 14
        Me.chkDenial.Text = "Apps with Denials Only"
        Me.chkDenial.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'rbPaymentProcess
        '
        Me.rbPaymentProcess.Location = New System.Drawing.Point(16, 254)
        Me.rbPaymentProcess.Name = "rbPaymentProcess"
        Me.rbPaymentProcess.Size = New System.Drawing.Size(192, 18)
        Me.rbPaymentProcess.TabIndex = 27
        Me.rbPaymentProcess.Text = "Payment Process Report"
        '
        'rbWeeklyPerformanceReport
        '
        Me.rbWeeklyPerformanceReport.Location = New System.Drawing.Point(312, 324)
        Me.rbWeeklyPerformanceReport.Name = "rbWeeklyPerformanceReport"
        Me.rbWeeklyPerformanceReport.Size = New System.Drawing.Size(192, 16)
        Me.rbWeeklyPerformanceReport.TabIndex = 26
        Me.rbWeeklyPerformanceReport.Text = "Weekly Performance Report"
        '
        'rbMatrixAuditTrail
        '
        Me.rbMatrixAuditTrail.Location = New System.Drawing.Point(16, 232)
        Me.rbMatrixAuditTrail.Name = "rbMatrixAuditTrail"
        Me.rbMatrixAuditTrail.Size = New System.Drawing.Size(160, 16)
        Me.rbMatrixAuditTrail.TabIndex = 25
        Me.rbMatrixAuditTrail.Text = "Matrix Audit Trail Report"
        '
        'rbClientPrograms
        '
        Me.rbClientPrograms.Location = New System.Drawing.Point(16, 160)
        Me.rbClientPrograms.Name = "rbClientPrograms"
        Me.rbClientPrograms.Size = New System.Drawing.Size(192, 16)
        Me.rbClientPrograms.TabIndex = 24
        Me.rbClientPrograms.Text = "Client Programs Report"
        '
        'rbWaterProgramTotalsRpt
        '
        Me.rbWaterProgramTotalsRpt.Location = New System.Drawing.Point(312, 64)
        Me.rbWaterProgramTotalsRpt.Name = "rbWaterProgramTotalsRpt"
        Me.rbWaterProgramTotalsRpt.Size = New System.Drawing.Size(200, 16)
        Me.rbWaterProgramTotalsRpt.TabIndex = 13
        Me.rbWaterProgramTotalsRpt.Text = "Water Program Totals Report"
        '
        'rbWaterProgramSummaryRpt
        '
        Me.rbWaterProgramSummaryRpt.Location = New System.Drawing.Point(312, 40)
        Me.rbWaterProgramSummaryRpt.Name = "rbWaterProgramSummaryRpt"
        Me.rbWaterProgramSummaryRpt.Size = New System.Drawing.Size(200, 16)
        Me.rbWaterProgramSummaryRpt.TabIndex = 12
        Me.rbWaterProgramSummaryRpt.Text = "Water Program Summary Report"
        '
        'rbClaimsByDateRange
        '
        Me.rbClaimsByDateRange.Location = New System.Drawing.Point(16, 136)
        Me.rbClaimsByDateRange.Name = "rbClaimsByDateRange"
        Me.rbClaimsByDateRange.Size = New System.Drawing.Size(152, 16)
        Me.rbClaimsByDateRange.TabIndex = 11
        Me.rbClaimsByDateRange.Text = "Claims By Date Range"
        '
        'rbApplicantBalanceReport
        '
        Me.rbApplicantBalanceReport.Location = New System.Drawing.Point(16, 16)
        Me.rbApplicantBalanceReport.Name = "rbApplicantBalanceReport"
        Me.rbApplicantBalanceReport.Size = New System.Drawing.Size(160, 16)
        Me.rbApplicantBalanceReport.TabIndex = 1
        Me.rbApplicantBalanceReport.Text = "Applicant Balance Report"
        '
        'rbTrashBagsRpt
        '
        Me.rbTrashBagsRpt.Location = New System.Drawing.Point(16, 298)
        Me.rbTrashBagsRpt.Name = "rbTrashBagsRpt"
        Me.rbTrashBagsRpt.Size = New System.Drawing.Size(128, 16)
        Me.rbTrashBagsRpt.TabIndex = 9
        Me.rbTrashBagsRpt.Text = "Trash Bags Report"
        '
        'rbAppActionsReport
        '
        Me.rbAppActionsReport.Location = New System.Drawing.Point(16, 64)
        Me.rbAppActionsReport.Name = "rbAppActionsReport"
        Me.rbAppActionsReport.Size = New System.Drawing.Size(168, 16)
        Me.rbAppActionsReport.TabIndex = 8
        Me.rbAppActionsReport.Text = "Application Actions Report"
        '
        'rbClaimsAuditTrail
        '
        Me.rbClaimsAuditTrail.Location = New System.Drawing.Point(16, 112)
        Me.rbClaimsAuditTrail.Name = "rbClaimsAuditTrail"
        Me.rbClaimsAuditTrail.Size = New System.Drawing.Size(160, 16)
        Me.rbClaimsAuditTrail.TabIndex = 6
        Me.rbClaimsAuditTrail.Text = "Claims Audit Trail Report"
        '
        'rbEAPCSBGAnnualReport
        '
        Me.rbEAPCSBGAnnualReport.Location = New System.Drawing.Point(312, 232)
        Me.rbEAPCSBGAnnualReport.Name = "rbEAPCSBGAnnualReport"
        Me.rbEAPCSBGAnnualReport.Size = New System.Drawing.Size(168, 16)
        Me.rbEAPCSBGAnnualReport.TabIndex = 23
        Me.rbEAPCSBGAnnualReport.Text = "EAP CSBG Annual Report"
        '
        'rbTANFSummer
        '
        Me.rbTANFSummer.Location = New System.Drawing.Point(312, 280)
        Me.rbTANFSummer.Name = "rbTANFSummer"
        Me.rbTANFSummer.Size = New System.Drawing.Size(144, 16)
        Me.rbTANFSummer.TabIndex = 22
        Me.rbTANFSummer.Text = "TANF Summer Report"
        '
        'rbTANFWinter
        '
        Me.rbTANFWinter.Location = New System.Drawing.Point(312, 256)
        Me.rbTANFWinter.Name = "rbTANFWinter"
        Me.rbTANFWinter.Size = New System.Drawing.Size(160, 16)
        Me.rbTANFWinter.TabIndex = 21
        Me.rbTANFWinter.Text = "TANF Winter Report"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(288, 184)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(176, 16)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "State Reports..."
        '
        'rbDupClientRptOnAddress
        '
        Me.rbDupClientRptOnAddress.Location = New System.Drawing.Point(312, 112)
        Me.rbDupClientRptOnAddress.Name = "rbDupClientRptOnAddress"
        Me.rbDupClientRptOnAddress.Size = New System.Drawing.Size(128, 16)
        Me.rbDupClientRptOnAddress.TabIndex = 17
        Me.rbDupClientRptOnAddress.Text = "...based on Address"
        '
        'rbDupClientRptOnName
        '
        Me.rbDupClientRptOnName.Location = New System.Drawing.Point(312, 136)
        Me.rbDupClientRptOnName.Name = "rbDupClientRptOnName"
        Me.rbDupClientRptOnName.Size = New System.Drawing.Size(120, 16)
        Me.rbDupClientRptOnName.TabIndex = 16
        Me.rbDupClientRptOnName.Text = "...based on Name"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(288, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(176, 16)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Duplicate Client Reports..."
        '
        'rbApplicantStatusReport
        '
        Me.rbApplicantStatusReport.Location = New System.Drawing.Point(16, 40)
        Me.rbApplicantStatusReport.Name = "rbApplicantStatusReport"
        Me.rbApplicantStatusReport.Size = New System.Drawing.Size(208, 16)
        Me.rbApplicantStatusReport.TabIndex = 4
        Me.rbApplicantStatusReport.Text = "Applicant Status Report"
        '
        'rbCountyClaimsReport
        '
        Me.rbCountyClaimsReport.Location = New System.Drawing.Point(312, 208)
        Me.rbCountyClaimsReport.Name = "rbCountyClaimsReport"
        Me.rbCountyClaimsReport.Size = New System.Drawing.Size(192, 16)
        Me.rbCountyClaimsReport.TabIndex = 19
        Me.rbCountyClaimsReport.Text = "County Claims Report"
        '
        'rbApplicationDateReport
        '
        Me.rbApplicationDateReport.Location = New System.Drawing.Point(16, 88)
        Me.rbApplicationDateReport.Name = "rbApplicationDateReport"
        Me.rbApplicationDateReport.Size = New System.Drawing.Size(200, 16)
        Me.rbApplicationDateReport.TabIndex = 0
        Me.rbApplicationDateReport.Text = "Application Date Report"
        '
        'rbClientUnpaidClaimsReport
        '
        Me.rbClientUnpaidClaimsReport.Location = New System.Drawing.Point(16, 184)
        Me.rbClientUnpaidClaimsReport.Name = "rbClientUnpaidClaimsReport"
        Me.rbClientUnpaidClaimsReport.Size = New System.Drawing.Size(176, 14)
        Me.rbClientUnpaidClaimsReport.TabIndex = 2
        Me.rbClientUnpaidClaimsReport.Text = "Client Unpaid Claims Report"
        '
        'rbClientsRecvACReport
        '
        Me.rbClientsRecvACReport.Location = New System.Drawing.Point(16, 208)
        Me.rbClientsRecvACReport.Name = "rbClientsRecvACReport"
        Me.rbClientsRecvACReport.Size = New System.Drawing.Size(184, 16)
        Me.rbClientsRecvACReport.TabIndex = 3
        Me.rbClientsRecvACReport.Text = "Clients Receiving A C Report"
        '
        'rbSpecialReviewReport
        '
        Me.rbSpecialReviewReport.Location = New System.Drawing.Point(16, 274)
        Me.rbSpecialReviewReport.Name = "rbSpecialReviewReport"
        Me.rbSpecialReviewReport.Size = New System.Drawing.Size(216, 16)
        Me.rbSpecialReviewReport.TabIndex = 5
        Me.rbSpecialReviewReport.Text = "Special Review Applications Report"
        '
        'rbUnobligatedBalance
        '
        Me.rbUnobligatedBalance.Location = New System.Drawing.Point(16, 322)
        Me.rbUnobligatedBalance.Name = "rbUnobligatedBalance"
        Me.rbUnobligatedBalance.Size = New System.Drawing.Size(200, 16)
        Me.rbUnobligatedBalance.TabIndex = 7
        Me.rbUnobligatedBalance.Text = "Unobligated Balance Report"
        '
        'rbWaterProgramRpt
        '
        Me.rbWaterProgramRpt.Location = New System.Drawing.Point(312, 16)
        Me.rbWaterProgramRpt.Name = "rbWaterProgramRpt"
        Me.rbWaterProgramRpt.Size = New System.Drawing.Size(152, 16)
        Me.rbWaterProgramRpt.TabIndex = 10
        Me.rbWaterProgramRpt.Text = "Water Program Report"
        '
        'rbDupClientRptOnSSN
        '
        Me.rbDupClientRptOnSSN.Location = New System.Drawing.Point(312, 160)
        Me.rbDupClientRptOnSSN.Name = "rbDupClientRptOnSSN"
        Me.rbDupClientRptOnSSN.Size = New System.Drawing.Size(112, 16)
        Me.rbDupClientRptOnSSN.TabIndex = 15
        Me.rbDupClientRptOnSSN.Text = "...based on SSN"
        '
        'rbWeeklyCallInReport
        '
        Me.rbWeeklyCallInReport.Location = New System.Drawing.Point(312, 302)
        Me.rbWeeklyCallInReport.Name = "rbWeeklyCallInReport"
        Me.rbWeeklyCallInReport.Size = New System.Drawing.Size(160, 16)
        Me.rbWeeklyCallInReport.TabIndex = 20
        Me.rbWeeklyCallInReport.Text = "Weekly Call-In Report"
        '
        'grp1
        '
        Me.grp1.Controls.Add(Me.cbo1)
        Me.grp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp1.Location = New System.Drawing.Point(16, 387)
        Me.grp1.Name = "grp1"
        Me.grp1.Size = New System.Drawing.Size(123, 149)
        Me.grp1.TabIndex = 2
        Me.grp1.TabStop = False
        Me.grp1.Visible = False
        '
        'cbo1
        '
        Me.cbo1.CheckOnClick = True
        Me.cbo1.Enabled = False
        Me.cbo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo1.Location = New System.Drawing.Point(10, 22)
        Me.cbo1.Name = "cbo1"
        Me.cbo1.Size = New System.Drawing.Size(107, 109)
        Me.cbo1.TabIndex = 0
        '
        'cboStartDt
        '
        Me.cboStartDt.BackColor = System.Drawing.SystemColors.Window
        Me.cboStartDt.DateButtons.Add(DateButton5)
        Me.cboStartDt.Location = New System.Drawing.Point(448, 397)
        Me.cboStartDt.Name = "cboStartDt"
        Me.cboStartDt.NonAutoSizeHeight = 23
        Me.cboStartDt.Size = New System.Drawing.Size(88, 21)
        Me.cboStartDt.TabIndex = 5
        Me.cboStartDt.Value = New Date(2013, 9, 13, 0, 0, 0, 0)
        '
        'cboEndDt
        '
        Me.cboEndDt.BackColor = System.Drawing.SystemColors.Window
        Me.cboEndDt.DateButtons.Add(DateButton6)
        Me.cboEndDt.Location = New System.Drawing.Point(448, 421)
        Me.cboEndDt.Name = "cboEndDt"
        Me.cboEndDt.NonAutoSizeHeight = 23
        Me.cboEndDt.Size = New System.Drawing.Size(88, 21)
        Me.cboEndDt.TabIndex = 7
        Me.cboEndDt.Value = New Date(2013, 9, 13, 0, 0, 0, 0)
        '
        'grp2
        '
        Me.grp2.Controls.Add(Me.cbo2)
        Me.grp2.Location = New System.Drawing.Point(145, 387)
        Me.grp2.Name = "grp2"
        Me.grp2.Size = New System.Drawing.Size(119, 149)
        Me.grp2.TabIndex = 3
        Me.grp2.TabStop = False
        Me.grp2.Visible = False
        '
        'cbo2
        '
        Me.cbo2.CheckOnClick = True
        Me.cbo2.Enabled = False
        Me.cbo2.Location = New System.Drawing.Point(10, 22)
        Me.cbo2.Name = "cbo2"
        Me.cbo2.Size = New System.Drawing.Size(103, 109)
        Me.cbo2.TabIndex = 0
        '
        'chkOrderByLocation
        '
        Me.chkOrderByLocation.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkOrderByLocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.chkOrderByLocation.Location = New System.Drawing.Point(368, 472)
        Me.chkOrderByLocation.Name = "chkOrderByLocation"
        Me.chkOrderByLocation.Size = New System.Drawing.Size(168, 20)
        Me.chkOrderByLocation.TabIndex = 10
        Me.chkOrderByLocation.Text = "Order by location"
        Me.chkOrderByLocation.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkOrderByLocation.Visible = False
        '
        'LblProgramYear
        '
        Me.LblProgramYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblProgramYear.Location = New System.Drawing.Point(270, 445)
        Me.LblProgramYear.Name = "LblProgramYear"
        Me.LblProgramYear.Size = New System.Drawing.Size(170, 16)
        Me.LblProgramYear.TabIndex = 8
        Me.LblProgramYear.Text = "Program Year"
        Me.LblProgramYear.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblProgramYear.Visible = False
        '
        'cboProgramYear
        '
        Me.cboProgramYear.Location = New System.Drawing.Point(448, 445)
        Me.cboProgramYear.Name = "cboProgramYear"
        Me.cboProgramYear.Size = New System.Drawing.Size(88, 21)
        Me.cboProgramYear.TabIndex = 9
        Me.cboProgramYear.Text = "ComboBox1"
        Me.cboProgramYear.Visible = False
        '
        'cbEAPOnly
        '
        Me.cbEAPOnly.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEAPOnly.Location = New System.Drawing.Point(440, 498)
        Me.cbEAPOnly.Name = "cbEAPOnly"
        Me.cbEAPOnly.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cbEAPOnly.Size = New System.Drawing.Size(96, 32)
        Me.cbEAPOnly.TabIndex = 13
        Me.cbEAPOnly.Text = "EAP Only"
        Me.cbEAPOnly.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbEAPOnly.Visible = False
        '
        'BegEndDtSelFrm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(560, 575)
        Me.Controls.Add(Me.cbEAPOnly)
        Me.Controls.Add(Me.cboProgramYear)
        Me.Controls.Add(Me.chkOrderByLocation)
        Me.Controls.Add(Me.grp2)
        Me.Controls.Add(Me.cboEndDt)
        Me.Controls.Add(Me.cboStartDt)
        Me.Controls.Add(Me.grp1)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdRunRpt)
        Me.Controls.Add(Me.lblEndDt)
        Me.Controls.Add(Me.lblStartDt)
        Me.Controls.Add(Me.LblProgramYear)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "BegEndDtSelFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Date Range for Report"
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.LblProgramYear, 0)
        Me.Controls.SetChildIndex(Me.lblStartDt, 0)
        Me.Controls.SetChildIndex(Me.lblEndDt, 0)
        Me.Controls.SetChildIndex(Me.cmdRunRpt, 0)
        Me.Controls.SetChildIndex(Me.cmdCancel, 0)
        Me.Controls.SetChildIndex(Me.grp1, 0)
        Me.Controls.SetChildIndex(Me.cboStartDt, 0)
        Me.Controls.SetChildIndex(Me.cboEndDt, 0)
        Me.Controls.SetChildIndex(Me.grp2, 0)
        Me.Controls.SetChildIndex(Me.chkOrderByLocation, 0)
        Me.Controls.SetChildIndex(Me.cboProgramYear, 0)
        Me.Controls.SetChildIndex(Me.cbEAPOnly, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.grp1.ResumeLayout(False)
        CType(Me.cboStartDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEndDt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
