<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QuarterStatOptFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblDonate As System.Windows.Forms.Label
    Friend WithEvents lblInvRemaining As System.Windows.Forms.Label
    Friend WithEvents lblDistribute As System.Windows.Forms.Label
    Friend WithEvents lblPurchase As System.Windows.Forms.Label
    Friend WithEvents txtDonateFan As System.Windows.Forms.TextBox
    Friend WithEvents txtInvRemainFan As System.Windows.Forms.TextBox
    Friend WithEvents txtDistributeFan As System.Windows.Forms.TextBox
    Friend WithEvents txtPurchFan As System.Windows.Forms.TextBox
    Friend WithEvents txtPurchAC As System.Windows.Forms.TextBox
    Friend WithEvents txtDistributeAC As System.Windows.Forms.TextBox
    Friend WithEvents txtInvRemainAC As System.Windows.Forms.TextBox
    Friend WithEvents txtDonateAC As System.Windows.Forms.TextBox
    Friend WithEvents spnQuarter As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblEndDt As System.Windows.Forms.Label
    Friend WithEvents lblStartDt As System.Windows.Forms.Label
    Friend WithEvents cboEndDt As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents cboStartDt As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents cmdRunRpt As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblStatistics As System.Windows.Forms.Label
    Friend WithEvents lblProgram As System.Windows.Forms.Label
    Friend WithEvents cboFundingProgram As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblQtrly As System.Windows.Forms.Label
    Friend WithEvents lblQuarter As System.Windows.Forms.Label
    Friend WithEvents cboProgramYear As System.Windows.Forms.ComboBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(QuarterStatOptFrm))
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblDonate = New System.Windows.Forms.Label
        Me.lblInvRemaining = New System.Windows.Forms.Label
        Me.lblDistribute = New System.Windows.Forms.Label
        Me.lblPurchase = New System.Windows.Forms.Label
        Me.txtDonateFan = New System.Windows.Forms.TextBox
        Me.txtInvRemainFan = New System.Windows.Forms.TextBox
        Me.txtDistributeFan = New System.Windows.Forms.TextBox
        Me.txtPurchFan = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtPurchAC = New System.Windows.Forms.TextBox
        Me.txtDistributeAC = New System.Windows.Forms.TextBox
        Me.txtInvRemainAC = New System.Windows.Forms.TextBox
        Me.txtDonateAC = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.spnQuarter = New System.Windows.Forms.NumericUpDown
        Me.lblEndDt = New System.Windows.Forms.Label
        Me.lblStartDt = New System.Windows.Forms.Label
        Me.cboEndDt = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.cboStartDt = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.cmdRunRpt = New Infragistics.Win.Misc.UltraButton
        Me.cmdCancel = New Infragistics.Win.Misc.UltraButton
        Me.lblStatistics = New System.Windows.Forms.Label
        Me.lblProgram = New System.Windows.Forms.Label
        Me.cboProgramYear = New System.Windows.Forms.ComboBox
        Me.cboFundingProgram = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblQtrly = New System.Windows.Forms.Label
        Me.lblQuarter = New System.Windows.Forms.Label
        CType(Me.spnQuarter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEndDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStartDt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkIsDirty
        '
        Me.chkIsDirty.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(424, 32)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Please Enter the Appropriate Numbers Below to be Entered onto Your Quarterly Repo" & _
            "rt."
        '
        'lblDonate
        '
        Me.lblDonate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDonate.Location = New System.Drawing.Point(35, 67)
        Me.lblDonate.Name = "lblDonate"
        Me.lblDonate.Size = New System.Drawing.Size(64, 16)
        Me.lblDonate.TabIndex = 4
        Me.lblDonate.Text = "Donated"
        '
        'lblInvRemaining
        '
        Me.lblInvRemaining.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvRemaining.Location = New System.Drawing.Point(35, 139)
        Me.lblInvRemaining.Name = "lblInvRemaining"
        Me.lblInvRemaining.Size = New System.Drawing.Size(110, 21)
        Me.lblInvRemaining.TabIndex = 13
        Me.lblInvRemaining.Text = "Inv Remaining"
        '
        'lblDistribute
        '
        Me.lblDistribute.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistribute.Location = New System.Drawing.Point(35, 115)
        Me.lblDistribute.Name = "lblDistribute"
        Me.lblDistribute.Size = New System.Drawing.Size(80, 16)
        Me.lblDistribute.TabIndex = 10
        Me.lblDistribute.Text = "Distributed"
        '
        'lblPurchase
        '
        Me.lblPurchase.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPurchase.Location = New System.Drawing.Point(35, 91)
        Me.lblPurchase.Name = "lblPurchase"
        Me.lblPurchase.Size = New System.Drawing.Size(80, 16)
        Me.lblPurchase.TabIndex = 7
        Me.lblPurchase.Text = "Purchased"
        '
        'txtDonateFan
        '
        Me.txtDonateFan.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDonateFan.Location = New System.Drawing.Point(144, 64)
        Me.txtDonateFan.Name = "txtDonateFan"
        Me.txtDonateFan.Size = New System.Drawing.Size(58, 23)
        Me.txtDonateFan.TabIndex = 5
        Me.txtDonateFan.Text = "0"
        Me.txtDonateFan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtInvRemainFan
        '
        Me.txtInvRemainFan.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvRemainFan.Location = New System.Drawing.Point(144, 136)
        Me.txtInvRemainFan.Name = "txtInvRemainFan"
        Me.txtInvRemainFan.Size = New System.Drawing.Size(58, 23)
        Me.txtInvRemainFan.TabIndex = 14
        Me.txtInvRemainFan.Text = "0"
        Me.txtInvRemainFan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDistributeFan
        '
        Me.txtDistributeFan.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDistributeFan.Location = New System.Drawing.Point(144, 112)
        Me.txtDistributeFan.Name = "txtDistributeFan"
        Me.txtDistributeFan.Size = New System.Drawing.Size(58, 23)
        Me.txtDistributeFan.TabIndex = 11
        Me.txtDistributeFan.Text = "0"
        Me.txtDistributeFan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPurchFan
        '
        Me.txtPurchFan.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPurchFan.Location = New System.Drawing.Point(144, 88)
        Me.txtPurchFan.Name = "txtPurchFan"
        Me.txtPurchFan.Size = New System.Drawing.Size(58, 23)
        Me.txtPurchFan.TabIndex = 8
        Me.txtPurchFan.Text = "0"
        Me.txtPurchFan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(152, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 16)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Fans"
        '
        'txtPurchAC
        '
        Me.txtPurchAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPurchAC.Location = New System.Drawing.Point(248, 88)
        Me.txtPurchAC.Name = "txtPurchAC"
        Me.txtPurchAC.Size = New System.Drawing.Size(58, 23)
        Me.txtPurchAC.TabIndex = 9
        Me.txtPurchAC.Text = "0"
        Me.txtPurchAC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDistributeAC
        '
        Me.txtDistributeAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDistributeAC.Location = New System.Drawing.Point(248, 112)
        Me.txtDistributeAC.Name = "txtDistributeAC"
        Me.txtDistributeAC.Size = New System.Drawing.Size(58, 23)
        Me.txtDistributeAC.TabIndex = 12
        Me.txtDistributeAC.Text = "0"
        Me.txtDistributeAC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtInvRemainAC
        '
        Me.txtInvRemainAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvRemainAC.Location = New System.Drawing.Point(248, 136)
        Me.txtInvRemainAC.Name = "txtInvRemainAC"
        Me.txtInvRemainAC.Size = New System.Drawing.Size(58, 23)
        Me.txtInvRemainAC.TabIndex = 15
        Me.txtInvRemainAC.Text = "0"
        Me.txtInvRemainAC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDonateAC
        '
        Me.txtDonateAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDonateAC.Location = New System.Drawing.Point(248, 64)
        Me.txtDonateAC.Name = "txtDonateAC"
        Me.txtDonateAC.Size = New System.Drawing.Size(58, 23)
        Me.txtDonateAC.TabIndex = 6
        Me.txtDonateAC.Text = "0"
        Me.txtDonateAC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(245, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 16)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Air Conditioners"
        '
        'spnQuarter
        '
        Me.spnQuarter.Location = New System.Drawing.Point(137, 250)
        Me.spnQuarter.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.spnQuarter.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spnQuarter.Name = "spnQuarter"
        Me.spnQuarter.Size = New System.Drawing.Size(76, 20)
        Me.spnQuarter.TabIndex = 17
        Me.spnQuarter.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblEndDt
        '
        Me.lblEndDt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndDt.Location = New System.Drawing.Point(231, 312)
        Me.lblEndDt.Name = "lblEndDt"
        Me.lblEndDt.Size = New System.Drawing.Size(80, 16)
        Me.lblEndDt.TabIndex = 22
        Me.lblEndDt.Text = "End Date"
        '
        'lblStartDt
        '
        Me.lblStartDt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartDt.Location = New System.Drawing.Point(231, 281)
        Me.lblStartDt.Name = "lblStartDt"
        Me.lblStartDt.Size = New System.Drawing.Size(87, 16)
        Me.lblStartDt.TabIndex = 20
        Me.lblStartDt.Text = "Start Date"
        '
        'cboEndDt
        '
        Me.cboEndDt.BackColor = System.Drawing.SystemColors.Window
        Me.cboEndDt.DateButtons.Add(DateButton1)
        Me.cboEndDt.Location = New System.Drawing.Point(373, 307)
        Me.cboEndDt.Name = "cboEndDt"
        Me.cboEndDt.NonAutoSizeHeight = 23
        Me.cboEndDt.Size = New System.Drawing.Size(96, 21)
        Me.cboEndDt.TabIndex = 23
        '
        'cboStartDt
        '
        Me.cboStartDt.BackColor = System.Drawing.SystemColors.Window
        Me.cboStartDt.DateButtons.Add(DateButton2)
        Me.cboStartDt.Location = New System.Drawing.Point(373, 276)
        Me.cboStartDt.Name = "cboStartDt"
        Me.cboStartDt.NonAutoSizeHeight = 23
        Me.cboStartDt.Size = New System.Drawing.Size(96, 21)
        Me.cboStartDt.TabIndex = 21
        '
        'cmdRunRpt
        '
        Me.cmdRunRpt.Location = New System.Drawing.Point(24, 361)
        Me.cmdRunRpt.Name = "cmdRunRpt"
        Me.cmdRunRpt.Size = New System.Drawing.Size(75, 23)
        Me.cmdRunRpt.TabIndex = 24
        Me.cmdRunRpt.Text = "Run Report"
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(104, 361)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 25
        Me.cmdCancel.Text = "Close"
        '
        'lblStatistics
        '
        Me.lblStatistics.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatistics.Location = New System.Drawing.Point(16, 168)
        Me.lblStatistics.Name = "lblStatistics"
        Me.lblStatistics.Size = New System.Drawing.Size(424, 69)
        Me.lblStatistics.TabIndex = 16
        Me.lblStatistics.Text = resources.GetString("lblStatistics.Text")
        '
        'lblProgram
        '
        Me.lblProgram.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgram.Location = New System.Drawing.Point(16, 285)
        Me.lblProgram.Name = "lblProgram"
        Me.lblProgram.Size = New System.Drawing.Size(129, 16)
        Me.lblProgram.TabIndex = 18
        Me.lblProgram.Text = "Program Year"
        Me.lblProgram.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboProgramYear
        '
        Me.cboProgramYear.Location = New System.Drawing.Point(137, 280)
        Me.cboProgramYear.Name = "cboProgramYear"
        Me.cboProgramYear.Size = New System.Drawing.Size(76, 21)
        Me.cboProgramYear.TabIndex = 19
        '
        'cboFundingProgram
        '
        Me.cboFundingProgram.Location = New System.Drawing.Point(373, 246)
        Me.cboFundingProgram.Name = "cboFundingProgram"
        Me.cboFundingProgram.Size = New System.Drawing.Size(96, 21)
        Me.cboFundingProgram.TabIndex = 53
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(231, 251)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 16)
        Me.Label2.TabIndex = 52
        Me.Label2.Text = "Funding Program"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQtrly
        '
        Me.lblQtrly.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQtrly.Location = New System.Drawing.Point(16, 254)
        Me.lblQtrly.Name = "lblQtrly"
        Me.lblQtrly.Size = New System.Drawing.Size(74, 16)
        Me.lblQtrly.TabIndex = 54
        Me.lblQtrly.Text = "Quarter"
        Me.lblQtrly.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQuarter
        '
        Me.lblQuarter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuarter.Location = New System.Drawing.Point(16, 168)
        Me.lblQuarter.Name = "lblQuarter"
        Me.lblQuarter.Size = New System.Drawing.Size(424, 69)
        Me.lblQuarter.TabIndex = 55
        Me.lblQuarter.Text = "Enter1-4 for the quarter you would like printed on your Quarterly  report.  The r" & _
            "eport will generate based on the quarter selected and print a quarter number on " & _
            "your report for reference."
        '
        'QuarterStatOptFrm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(481, 396)
        Me.Controls.Add(Me.lblQuarter)
        Me.Controls.Add(Me.cboFundingProgram)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cboProgramYear)
        Me.Controls.Add(Me.lblProgram)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdRunRpt)
        Me.Controls.Add(Me.cboStartDt)
        Me.Controls.Add(Me.cboEndDt)
        Me.Controls.Add(Me.lblEndDt)
        Me.Controls.Add(Me.lblStartDt)
        Me.Controls.Add(Me.spnQuarter)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtPurchAC)
        Me.Controls.Add(Me.txtDistributeAC)
        Me.Controls.Add(Me.txtInvRemainAC)
        Me.Controls.Add(Me.txtDonateAC)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtPurchFan)
        Me.Controls.Add(Me.txtDistributeFan)
        Me.Controls.Add(Me.txtInvRemainFan)
        Me.Controls.Add(Me.txtDonateFan)
        Me.Controls.Add(Me.lblPurchase)
        Me.Controls.Add(Me.lblDistribute)
        Me.Controls.Add(Me.lblInvRemaining)
        Me.Controls.Add(Me.lblDonate)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblQtrly)
        Me.Controls.Add(Me.lblStatistics)
        Me.HelpKeyword = "Overview to Previewing and Printing a form.htm"
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "QuarterStatOptFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Quarterly Report Information"
        Me.Controls.SetChildIndex(Me.lblStatistics, 0)
        Me.Controls.SetChildIndex(Me.lblQtrly, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.lblDonate, 0)
        Me.Controls.SetChildIndex(Me.lblInvRemaining, 0)
        Me.Controls.SetChildIndex(Me.lblDistribute, 0)
        Me.Controls.SetChildIndex(Me.lblPurchase, 0)
        Me.Controls.SetChildIndex(Me.txtDonateFan, 0)
        Me.Controls.SetChildIndex(Me.txtInvRemainFan, 0)
        Me.Controls.SetChildIndex(Me.txtDistributeFan, 0)
        Me.Controls.SetChildIndex(Me.txtPurchFan, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.txtDonateAC, 0)
        Me.Controls.SetChildIndex(Me.txtInvRemainAC, 0)
        Me.Controls.SetChildIndex(Me.txtDistributeAC, 0)
        Me.Controls.SetChildIndex(Me.txtPurchAC, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.spnQuarter, 0)
        Me.Controls.SetChildIndex(Me.lblStartDt, 0)
        Me.Controls.SetChildIndex(Me.lblEndDt, 0)
        Me.Controls.SetChildIndex(Me.cboEndDt, 0)
        Me.Controls.SetChildIndex(Me.cboStartDt, 0)
        Me.Controls.SetChildIndex(Me.cmdRunRpt, 0)
        Me.Controls.SetChildIndex(Me.cmdCancel, 0)
        Me.Controls.SetChildIndex(Me.lblProgram, 0)
        Me.Controls.SetChildIndex(Me.cboProgramYear, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.cboFundingProgram, 0)
        Me.Controls.SetChildIndex(Me.lblQuarter, 0)
        CType(Me.spnQuarter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEndDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStartDt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
