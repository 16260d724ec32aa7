<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ApplicantListByVendor
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents lblEndDt As System.Windows.Forms.Label
    Friend WithEvents lblStartDt As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbVendors As System.Windows.Forms.ListBox
    Friend WithEvents rbApplicantAddress As System.Windows.Forms.RadioButton
    Friend WithEvents rbApplicationDate As System.Windows.Forms.RadioButton
    Friend WithEvents cboStartDt As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents cboEndDt As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents cmdPreviewPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents lblProgram As System.Windows.Forms.Label
    Friend WithEvents cboProgramYear As System.Windows.Forms.ComboBox
    Friend WithEvents pnlAppVendorList As System.Windows.Forms.Panel
    Friend WithEvents pnlAppProviderList As System.Windows.Forms.Panel
    Friend WithEvents cbo1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Me.lblEndDt = New System.Windows.Forms.Label
        Me.lblStartDt = New System.Windows.Forms.Label
        Me.lbVendors = New System.Windows.Forms.ListBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rbApplicantAddress = New System.Windows.Forms.RadioButton
        Me.rbApplicationDate = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboStartDt = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.cboEndDt = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.cmdPreviewPrint = New Infragistics.Win.Misc.UltraButton
        Me.cmdCancel = New Infragistics.Win.Misc.UltraButton
        Me.lblProgram = New System.Windows.Forms.Label
        Me.cboProgramYear = New System.Windows.Forms.ComboBox
        Me.pnlAppVendorList = New System.Windows.Forms.Panel
        Me.pnlAppProviderList = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.cbo1 = New System.Windows.Forms.CheckedListBox
        Me.GroupBox1.SuspendLayout()
        CType(Me.cboStartDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEndDt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAppVendorList.SuspendLayout()
        Me.pnlAppProviderList.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkIsDirty
        '
        Me.chkIsDirty.Name = "chkIsDirty"
        Me.chkIsDirty.TabIndex = 0
        '
        'lblEndDt
        '
        Me.lblEndDt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndDt.Location = New System.Drawing.Point(8, 40)
        Me.lblEndDt.Name = "lblEndDt"
        Me.lblEndDt.Size = New System.Drawing.Size(80, 20)
        Me.lblEndDt.TabIndex = 5
        Me.lblEndDt.Text = "End Date"
        Me.lblEndDt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStartDt
        '
        Me.lblStartDt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartDt.Location = New System.Drawing.Point(8, 8)
        Me.lblStartDt.Name = "lblStartDt"
        Me.lblStartDt.Size = New System.Drawing.Size(80, 16)
        Me.lblStartDt.TabIndex = 3
        Me.lblStartDt.Text = "Start Date"
        Me.lblStartDt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbVendors
        '
        Me.lbVendors.Location = New System.Drawing.Point(24, 32)
        Me.lbVendors.Name = "lbVendors"
        Me.lbVendors.Size = New System.Drawing.Size(248, 199)
        Me.lbVendors.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbApplicantAddress)
        Me.GroupBox1.Controls.Add(Me.rbApplicationDate)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(32, 72)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(152, 64)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Order report by..."
        '
        'rbApplicantAddress
        '
        Me.rbApplicantAddress.Location = New System.Drawing.Point(16, 40)
        Me.rbApplicantAddress.Name = "rbApplicantAddress"
        Me.rbApplicantAddress.Size = New System.Drawing.Size(120, 16)
        Me.rbApplicantAddress.TabIndex = 1
        Me.rbApplicantAddress.Text = "Applicant Address"
        '
        'rbApplicationDate
        '
        Me.rbApplicationDate.Checked = True
        Me.rbApplicationDate.Location = New System.Drawing.Point(16, 16)
        Me.rbApplicationDate.Name = "rbApplicationDate"
        Me.rbApplicationDate.Size = New System.Drawing.Size(112, 16)
        Me.rbApplicationDate.TabIndex = 0
        Me.rbApplicationDate.TabStop = True
        Me.rbApplicationDate.Text = "Application Date"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Select A Vendor"
        '
        'cboStartDt
        '
        DateButton1.Caption = "Today"
        Me.cboStartDt.DateButtons.Add(DateButton1)
        Me.cboStartDt.Location = New System.Drawing.Point(136, 8)
        Me.cboStartDt.Name = "cboStartDt"
        Me.cboStartDt.NonAutoSizeHeight = 23
        Me.cboStartDt.Size = New System.Drawing.Size(96, 21)
        Me.cboStartDt.TabIndex = 4
        '
        'cboEndDt
        '
        DateButton2.Caption = "Today"
        Me.cboEndDt.DateButtons.Add(DateButton2)
        Me.cboEndDt.Location = New System.Drawing.Point(136, 40)
        Me.cboEndDt.Name = "cboEndDt"
        Me.cboEndDt.NonAutoSizeHeight = 23
        Me.cboEndDt.Size = New System.Drawing.Size(96, 21)
        Me.cboEndDt.TabIndex = 6
        '
        'cmdPreviewPrint
        '
        Me.cmdPreviewPrint.Location = New System.Drawing.Point(48, 424)
        Me.cmdPreviewPrint.Name = "cmdPreviewPrint"
        Me.cmdPreviewPrint.Size = New System.Drawing.Size(88, 23)
        Me.cmdPreviewPrint.TabIndex = 10
        Me.cmdPreviewPrint.Text = "Preview/Print"
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(168, 424)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.TabIndex = 11
        Me.cmdCancel.Text = "Cancel"
        '
        'lblProgram
        '
        Me.lblProgram.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgram.Location = New System.Drawing.Point(32, 240)
        Me.lblProgram.Name = "lblProgram"
        Me.lblProgram.Size = New System.Drawing.Size(104, 16)
        Me.lblProgram.TabIndex = 7
        Me.lblProgram.Text = "Program Year"
        Me.lblProgram.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboProgramYear
        '
        Me.cboProgramYear.Location = New System.Drawing.Point(160, 240)
        Me.cboProgramYear.Name = "cboProgramYear"
        Me.cboProgramYear.Size = New System.Drawing.Size(96, 21)
        Me.cboProgramYear.TabIndex = 8
        Me.cboProgramYear.Text = "ComboBox1"
        '
        'pnlAppVendorList
        '
        Me.pnlAppVendorList.Controls.Add(Me.lblEndDt)
        Me.pnlAppVendorList.Controls.Add(Me.GroupBox1)
        Me.pnlAppVendorList.Controls.Add(Me.cboStartDt)
        Me.pnlAppVendorList.Controls.Add(Me.cboEndDt)
        Me.pnlAppVendorList.Controls.Add(Me.lblStartDt)
        Me.pnlAppVendorList.Location = New System.Drawing.Point(24, 264)
        Me.pnlAppVendorList.Name = "pnlAppVendorList"
        Me.pnlAppVendorList.Size = New System.Drawing.Size(248, 144)
        Me.pnlAppVendorList.TabIndex = 12
        '
        'pnlAppProviderList
        '
        Me.pnlAppProviderList.Controls.Add(Me.Label2)
        Me.pnlAppProviderList.Controls.Add(Me.cbo1)
        Me.pnlAppProviderList.Location = New System.Drawing.Point(24, 264)
        Me.pnlAppProviderList.Name = "pnlAppProviderList"
        Me.pnlAppProviderList.Size = New System.Drawing.Size(248, 144)
        Me.pnlAppProviderList.TabIndex = 13
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 16)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "EAP Status"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbo1
        '
        Me.cbo1.CheckOnClick = True
        Me.cbo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo1.Location = New System.Drawing.Point(112, 8)
        Me.cbo1.Name = "cbo1"
        Me.cbo1.Size = New System.Drawing.Size(120, 124)
        Me.cbo1.TabIndex = 1
        '
        'ApplicantListByVendor
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(296, 462)
        Me.Controls.Add(Me.pnlAppProviderList)
        Me.Controls.Add(Me.pnlAppVendorList)
        Me.Controls.Add(Me.cboProgramYear)
        Me.Controls.Add(Me.lblProgram)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdPreviewPrint)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbVendors)
        Me.HelpKeyword = "Client Reports.htm"
        Me.MaximizeBox = False
        Me.Name = "ApplicantListByVendor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Applicant List By Vendor"
        Me.Controls.SetChildIndex(Me.lbVendors, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.cmdPreviewPrint, 0)
        Me.Controls.SetChildIndex(Me.cmdCancel, 0)
        Me.Controls.SetChildIndex(Me.lblProgram, 0)
        Me.Controls.SetChildIndex(Me.cboProgramYear, 0)
        Me.Controls.SetChildIndex(Me.pnlAppVendorList, 0)
        Me.Controls.SetChildIndex(Me.pnlAppProviderList, 0)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.cboStartDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEndDt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAppVendorList.ResumeLayout(False)
        Me.pnlAppProviderList.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
