<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ApplicantListByReferral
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

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdPreviewPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblProgram As System.Windows.Forms.Label
    Friend WithEvents cboProgramYear As System.Windows.Forms.ComboBox
    Friend WithEvents pnlAppVendorList As System.Windows.Forms.Panel
    Friend WithEvents cboReferralDropDown As System.Windows.Forms.ComboBox
    Friend WithEvents rbMatrixPoints As System.Windows.Forms.RadioButton
    Friend WithEvents rbApplicantName As System.Windows.Forms.RadioButton
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rbMatrixPoints = New System.Windows.Forms.RadioButton
        Me.rbApplicantName = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdPreviewPrint = New Infragistics.Win.Misc.UltraButton
        Me.cmdCancel = New Infragistics.Win.Misc.UltraButton
        Me.lblProgram = New System.Windows.Forms.Label
        Me.cboProgramYear = New System.Windows.Forms.ComboBox
        Me.pnlAppVendorList = New System.Windows.Forms.Panel
        Me.cboReferralDropDown = New System.Windows.Forms.ComboBox
        Me.GroupBox1.SuspendLayout()
        Me.pnlAppVendorList.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkIsDirty
        '
        Me.chkIsDirty.Name = "chkIsDirty"
        Me.chkIsDirty.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbMatrixPoints)
        Me.GroupBox1.Controls.Add(Me.rbApplicantName)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(40, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(152, 64)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Order report by..."
        '
        'rbMatrixPoints
        '
        Me.rbMatrixPoints.Location = New System.Drawing.Point(16, 40)
        Me.rbMatrixPoints.Name = "rbMatrixPoints"
        Me.rbMatrixPoints.Size = New System.Drawing.Size(120, 16)
        Me.rbMatrixPoints.TabIndex = 1
        Me.rbMatrixPoints.Text = "Matrix Points"
        '
        'rbApplicantName
        '
        Me.rbApplicantName.Checked = True
        Me.rbApplicantName.Location = New System.Drawing.Point(16, 16)
        Me.rbApplicantName.Name = "rbApplicantName"
        Me.rbApplicantName.Size = New System.Drawing.Size(112, 16)
        Me.rbApplicantName.TabIndex = 0
        Me.rbApplicantName.TabStop = True
        Me.rbApplicantName.Text = "Applicant Name"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Select Referral Type"
        '
        'cmdPreviewPrint
        '
        Me.cmdPreviewPrint.Location = New System.Drawing.Point(48, 208)
        Me.cmdPreviewPrint.Name = "cmdPreviewPrint"
        Me.cmdPreviewPrint.Size = New System.Drawing.Size(88, 23)
        Me.cmdPreviewPrint.TabIndex = 10
        Me.cmdPreviewPrint.Text = "Preview/Print"
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(168, 208)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.TabIndex = 11
        Me.cmdCancel.Text = "Cancel"
        '
        'lblProgram
        '
        Me.lblProgram.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgram.Location = New System.Drawing.Point(24, 80)
        Me.lblProgram.Name = "lblProgram"
        Me.lblProgram.Size = New System.Drawing.Size(104, 16)
        Me.lblProgram.TabIndex = 7
        Me.lblProgram.Text = "Program Year"
        Me.lblProgram.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboProgramYear
        '
        Me.cboProgramYear.Location = New System.Drawing.Point(176, 80)
        Me.cboProgramYear.Name = "cboProgramYear"
        Me.cboProgramYear.Size = New System.Drawing.Size(96, 21)
        Me.cboProgramYear.TabIndex = 8
        Me.cboProgramYear.Text = "ComboBox1"
        '
        'pnlAppVendorList
        '
        Me.pnlAppVendorList.Controls.Add(Me.GroupBox1)
        Me.pnlAppVendorList.Location = New System.Drawing.Point(24, 112)
        Me.pnlAppVendorList.Name = "pnlAppVendorList"
        Me.pnlAppVendorList.Size = New System.Drawing.Size(248, 80)
        Me.pnlAppVendorList.TabIndex = 12
        '
        'cboReferralDropDown
        '
        Me.cboReferralDropDown.Location = New System.Drawing.Point(24, 40)
        Me.cboReferralDropDown.Name = "cboReferralDropDown"
        Me.cboReferralDropDown.Size = New System.Drawing.Size(248, 21)
        Me.cboReferralDropDown.TabIndex = 14
        Me.cboReferralDropDown.Text = "cboReferralDropDown"
        '
        'ApplicantListByReferral
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(296, 261)
        Me.Controls.Add(Me.cboReferralDropDown)
        Me.Controls.Add(Me.pnlAppVendorList)
        Me.Controls.Add(Me.cboProgramYear)
        Me.Controls.Add(Me.lblProgram)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdPreviewPrint)
        Me.Controls.Add(Me.Label1)
        Me.HelpKeyword = "Client Reports.htm"
        Me.MaximizeBox = False
        Me.Name = "ApplicantListByReferral"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Applicant List By Referral Type"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.cmdPreviewPrint, 0)
        Me.Controls.SetChildIndex(Me.cmdCancel, 0)
        Me.Controls.SetChildIndex(Me.lblProgram, 0)
        Me.Controls.SetChildIndex(Me.cboProgramYear, 0)
        Me.Controls.SetChildIndex(Me.pnlAppVendorList, 0)
        Me.Controls.SetChildIndex(Me.cboReferralDropDown, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.pnlAppVendorList.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
