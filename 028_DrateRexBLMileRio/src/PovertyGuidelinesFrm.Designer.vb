<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PovertyGuidelinesFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmdAddNew As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdOk As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cboFamily As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtNewEffDate As System.Windows.Forms.TextBox
    Friend WithEvents txtPerPerson As System.Windows.Forms.TextBox
    Private WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtMonthly As System.Windows.Forms.TextBox
    Friend WithEvents txtAnnual As System.Windows.Forms.TextBox
    Private WithEvents cboEffectiveDate As System.Windows.Forms.ComboBox
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PovertyGuidelinesFrm))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cboEffectiveDate = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.cboFamily = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmdAddNew = New Infragistics.Win.Misc.UltraButton
        Me.cmdCancel = New Infragistics.Win.Misc.UltraButton
        Me.cmdOk = New Infragistics.Win.Misc.UltraButton
        Me.txtNewEffDate = New System.Windows.Forms.TextBox
        Me.txtAmount = New System.Windows.Forms.TextBox
        Me.txtPerPerson = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtMonthly = New System.Windows.Forms.TextBox
        Me.txtAnnual = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        CType(Me.cboFamily, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkIsDirty
        '
        Me.chkIsDirty.Name = "chkIsDirty"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(384, 40)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Various modules require  the use of the published poverty guidelines.  This utili" & _
            "ty maintains that table."
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 16)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "Effective Date"
        '
        'cboEffectiveDate
        '
        Me.cboEffectiveDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEffectiveDate.Location = New System.Drawing.Point(128, 56)
        Me.cboEffectiveDate.Name = "cboEffectiveDate"
        Me.cboEffectiveDate.Size = New System.Drawing.Size(121, 21)
        Me.cboEffectiveDate.TabIndex = 29
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(296, 16)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Annual 100% of Poverty for Family Size of 1"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(240, 16)
        Me.Label4.TabIndex = 83
        Me.Label4.Text = "Adder per additional family member"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 168)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(256, 16)
        Me.Label5.TabIndex = 85
        Me.Label5.Text = "View Poverty Calculations for family of:"
        '
        'cboFamily
        '
        Me.cboFamily.Location = New System.Drawing.Point(280, 168)
        Me.cboFamily.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.cboFamily.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.cboFamily.Name = "cboFamily"
        Me.cboFamily.ReadOnly = True
        Me.cboFamily.Size = New System.Drawing.Size(56, 20)
        Me.cboFamily.TabIndex = 86
        Me.cboFamily.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(40, 192)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 16)
        Me.Label6.TabIndex = 87
        Me.Label6.Text = "Monthly 100%:"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(184, 192)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 16)
        Me.Label7.TabIndex = 88
        Me.Label7.Text = "Annual 100%:"
        '
        'cmdAddNew
        '
        Me.cmdAddNew.Location = New System.Drawing.Point(288, 240)
        Me.cmdAddNew.Name = "cmdAddNew"
        Me.cmdAddNew.TabIndex = 95
        Me.cmdAddNew.Text = "Add New"
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(96, 240)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.TabIndex = 94
        Me.cmdCancel.Text = "Close"
        Me.cmdCancel.Visible = False
        '
        'cmdOk
        '
        Me.cmdOk.Location = New System.Drawing.Point(16, 240)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.TabIndex = 93
        Me.cmdOk.Text = "OK"
        '
        'txtNewEffDate
        '
        Me.txtNewEffDate.Location = New System.Drawing.Point(128, 56)
        Me.txtNewEffDate.Name = "txtNewEffDate"
        Me.txtNewEffDate.TabIndex = 96
        Me.txtNewEffDate.Text = ""
        Me.txtNewEffDate.Visible = False
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(328, 88)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.ReadOnly = True
        Me.txtAmount.Size = New System.Drawing.Size(64, 20)
        Me.txtAmount.TabIndex = 97
        Me.txtAmount.Text = ""
        '
        'txtPerPerson
        '
        Me.txtPerPerson.Location = New System.Drawing.Point(328, 112)
        Me.txtPerPerson.Name = "txtPerPerson"
        Me.txtPerPerson.ReadOnly = True
        Me.txtPerPerson.Size = New System.Drawing.Size(64, 20)
        Me.txtPerPerson.TabIndex = 98
        Me.txtPerPerson.Text = ""
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(312, 88)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 16)
        Me.Label8.TabIndex = 99
        Me.Label8.Text = "$"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(312, 112)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(16, 16)
        Me.Label9.TabIndex = 100
        Me.Label9.Text = "$"
        '
        'txtMonthly
        '
        Me.txtMonthly.Location = New System.Drawing.Point(40, 208)
        Me.txtMonthly.Name = "txtMonthly"
        Me.txtMonthly.ReadOnly = True
        Me.txtMonthly.TabIndex = 101
        Me.txtMonthly.Text = ""
        '
        'txtAnnual
        '
        Me.txtAnnual.Location = New System.Drawing.Point(192, 208)
        Me.txtAnnual.Name = "txtAnnual"
        Me.txtAnnual.ReadOnly = True
        Me.txtAnnual.TabIndex = 102
        Me.txtAnnual.Text = ""
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(24, 208)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(16, 16)
        Me.Label10.TabIndex = 103
        Me.Label10.Text = "$"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(176, 208)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(16, 16)
        Me.Label11.TabIndex = 104
        Me.Label11.Text = "$"
        '
        'PovertyGuidelinesFrm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(400, 270)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtAnnual)
        Me.Controls.Add(Me.txtMonthly)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtPerPerson)
        Me.Controls.Add(Me.txtAmount)
        Me.Controls.Add(Me.txtNewEffDate)
        Me.Controls.Add(Me.cmdAddNew)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cboFamily)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cboEffectiveDate)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.HelpKeyword = "Poverty Guidelines.htm"
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "PovertyGuidelinesFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Poverty Guidelines"
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.cboEffectiveDate, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.cboFamily, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.cmdOk, 0)
        Me.Controls.SetChildIndex(Me.cmdCancel, 0)
        Me.Controls.SetChildIndex(Me.cmdAddNew, 0)
        Me.Controls.SetChildIndex(Me.txtNewEffDate, 0)
        Me.Controls.SetChildIndex(Me.txtAmount, 0)
        Me.Controls.SetChildIndex(Me.txtPerPerson, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.txtMonthly, 0)
        Me.Controls.SetChildIndex(Me.txtAnnual, 0)
        Me.Controls.SetChildIndex(Me.Label10, 0)
        Me.Controls.SetChildIndex(Me.Label11, 0)
        CType(Me.cboFamily, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
