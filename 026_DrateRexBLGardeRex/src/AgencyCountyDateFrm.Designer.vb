Partial Class AgencyCountyDateFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents clbAgencyCounties As System.Windows.Forms.CheckedListBox
    Friend WithEvents cboEndDt As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents cboStartDt As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdRunRpt As System.Windows.Forms.Button
    Friend WithEvents lblEndDt As System.Windows.Forms.Label
    Friend WithEvents lblStartDt As System.Windows.Forms.Label
    Friend WithEvents lblProgram As System.Windows.Forms.Label
    Friend WithEvents cboProgramYear As System.Windows.Forms.ComboBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Me.clbAgencyCounties = New System.Windows.Forms.CheckedListBox()
        Me.cboEndDt = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.cboStartDt = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdRunRpt = New System.Windows.Forms.Button()
        Me.lblEndDt = New System.Windows.Forms.Label()
        Me.lblStartDt = New System.Windows.Forms.Label()
        Me.lblProgram = New System.Windows.Forms.Label()
        Me.cboProgramYear = New System.Windows.Forms.ComboBox()
        CType(Me.cboEndDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStartDt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkIsDirty
        '
        Me.chkIsDirty.Name = "chkIsDirty"
        Me.chkIsDirty.TabIndex = 0
        '
        'clbAgencyCounties
        '
        Me.clbAgencyCounties.CheckOnClick = True
        Me.clbAgencyCounties.Location = New System.Drawing.Point(24, 24)
        Me.clbAgencyCounties.Name = "clbAgencyCounties"
        Me.clbAgencyCounties.Size = New System.Drawing.Size(184, 139)
        Me.clbAgencyCounties.TabIndex = 1
        '
        'cboEndDt
        '
        DateButton1.Caption = "Today"
        Me.cboEndDt.DateButtons.Add(DateButton1)
        Me.cboEndDt.Location = New System.Drawing.Point(120, 208)
        Me.cboEndDt.Name = "cboEndDt"
        Me.cboEndDt.NonAutoSizeHeight = 23
        Me.cboEndDt.Size = New System.Drawing.Size(88, 21)
        Me.cboEndDt.TabIndex = 5
        '
        'cboStartDt
        '
        DateButton2.Caption = "Today"
        Me.cboStartDt.DateButtons.Add(DateButton2)
        Me.cboStartDt.Location = New System.Drawing.Point(120, 176)
        Me.cboStartDt.Name = "cboStartDt"
        Me.cboStartDt.NonAutoSizeHeight = 23
        Me.cboStartDt.Size = New System.Drawing.Size(88, 21)
        Me.cboStartDt.TabIndex = 3
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(119, 272)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.TabIndex = 9
        Me.cmdCancel.Text = "Cancel"
        '
        'cmdRunRpt
        '
        Me.cmdRunRpt.Location = New System.Drawing.Point(39, 272)
        Me.cmdRunRpt.Name = "cmdRunRpt"
        Me.cmdRunRpt.TabIndex = 8
        Me.cmdRunRpt.Text = "Run Report"
        '
        'lblEndDt
        '
        Me.lblEndDt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndDt.Location = New System.Drawing.Point(8, 208)
        Me.lblEndDt.Name = "lblEndDt"
        Me.lblEndDt.Size = New System.Drawing.Size(104, 16)
        Me.lblEndDt.TabIndex = 4
        Me.lblEndDt.Text = "End Date"
        Me.lblEndDt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStartDt
        '
        Me.lblStartDt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartDt.Location = New System.Drawing.Point(8, 176)
        Me.lblStartDt.Name = "lblStartDt"
        Me.lblStartDt.Size = New System.Drawing.Size(104, 16)
        Me.lblStartDt.TabIndex = 2
        Me.lblStartDt.Text = "Start Date"
        Me.lblStartDt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProgram
        '
        Me.lblProgram.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgram.Location = New System.Drawing.Point(8, 240)
        Me.lblProgram.Name = "lblProgram"
        Me.lblProgram.Size = New System.Drawing.Size(104, 24)
        Me.lblProgram.TabIndex = 6
        Me.lblProgram.Text = "Program Year"
        Me.lblProgram.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboProgramYear
        '
        Me.cboProgramYear.Location = New System.Drawing.Point(120, 240)
        Me.cboProgramYear.Name = "cboProgramYear"
        Me.cboProgramYear.Size = New System.Drawing.Size(88, 21)
        Me.cboProgramYear.TabIndex = 7
        Me.cboProgramYear.Text = "ComboBox1"
        '
        'AgencyCountyDateFrm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(232, 318)
        Me.Controls.Add(Me.cboProgramYear)
        Me.Controls.Add(Me.lblProgram)
        Me.Controls.Add(Me.cboEndDt)
        Me.Controls.Add(Me.cboStartDt)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdRunRpt)
        Me.Controls.Add(Me.lblEndDt)
        Me.Controls.Add(Me.lblStartDt)
        Me.Controls.Add(Me.clbAgencyCounties)
        Me.HelpKeyword = "Client Reports.htm"
        Me.MaximizeBox = False
        Me.Name = "AgencyCountyDateFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Applicants By County Report"
        Me.Controls.SetChildIndex(Me.clbAgencyCounties, 0)
        Me.Controls.SetChildIndex(Me.lblStartDt, 0)
        Me.Controls.SetChildIndex(Me.lblEndDt, 0)
        Me.Controls.SetChildIndex(Me.cmdRunRpt, 0)
        Me.Controls.SetChildIndex(Me.cmdCancel, 0)
        Me.Controls.SetChildIndex(Me.cboStartDt, 0)
        Me.Controls.SetChildIndex(Me.cboEndDt, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.lblProgram, 0)
        Me.Controls.SetChildIndex(Me.cboProgramYear, 0)
        CType(Me.cboEndDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStartDt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
