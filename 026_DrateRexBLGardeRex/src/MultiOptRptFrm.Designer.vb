<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MultiOptRptFrm

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MultiOptRptFrm))
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Me.lblEndDt = New System.Windows.Forms.Label
        Me.lblStartDt = New System.Windows.Forms.Label
        Me.chkElderly = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkDisabled = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.chkRisk = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.grpEDR = New System.Windows.Forms.GroupBox
        Me.opgAllRecords = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.lblFiscal = New System.Windows.Forms.Label
        Me.cboStartDt = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.cboEndDt = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.cmdRunRpt = New Infragistics.Win.Misc.UltraButton
        Me.cmdCancel = New Infragistics.Win.Misc.UltraButton
        Me.grpOrder = New System.Windows.Forms.GroupBox
        Me.optZip = New System.Windows.Forms.RadioButton
        Me.optName = New System.Windows.Forms.RadioButton
        Me.grp2 = New System.Windows.Forms.GroupBox
        Me.cbo2 = New System.Windows.Forms.CheckedListBox
        Me.cboProgramYear = New System.Windows.Forms.ComboBox
        Me.chkCurResident = New System.Windows.Forms.CheckBox
        Me.grpEDR.SuspendLayout()
        CType(Me.opgAllRecords, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStartDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEndDt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpOrder.SuspendLayout()
        Me.grp2.SuspendLayout()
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
        Me.lblEndDt.Location = New System.Drawing.Point(192, 16)
        Me.lblEndDt.Name = "lblEndDt"
        Me.lblEndDt.Size = New System.Drawing.Size(64, 16)
        Me.lblEndDt.TabIndex = 3
        Me.lblEndDt.Text = "End Date"
        '
        'lblStartDt
        '
        Me.lblStartDt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartDt.Location = New System.Drawing.Point(8, 16)
        Me.lblStartDt.Name = "lblStartDt"
        Me.lblStartDt.Size = New System.Drawing.Size(72, 16)
        Me.lblStartDt.TabIndex = 1
        Me.lblStartDt.Text = "Start Date"
        '
        'chkElderly
        '
        Me.chkElderly.Checked = True
        Me.chkElderly.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkElderly.Location = New System.Drawing.Point(16, 16)
        Me.chkElderly.Name = "chkElderly"
        Me.chkElderly.Size = New System.Drawing.Size(72, 16)
        Me.chkElderly.TabIndex = 0
        Me.chkElderly.Text = "Elderly"
        '
        'chkDisabled
        '
        Me.chkDisabled.Location = New System.Drawing.Point(104, 16)
        Me.chkDisabled.Name = "chkDisabled"
        Me.chkDisabled.Size = New System.Drawing.Size(88, 16)
        Me.chkDisabled.TabIndex = 1
        Me.chkDisabled.Text = "Disabled"
        '
        'chkRisk
        '
        Me.chkRisk.Location = New System.Drawing.Point(200, 16)
        Me.chkRisk.Name = "chkRisk"
        Me.chkRisk.Size = New System.Drawing.Size(80, 16)
        Me.chkRisk.TabIndex = 2
        Me.chkRisk.Text = "At Risk"
        '
        'grpEDR
        '
        Me.grpEDR.Controls.Add(Me.opgAllRecords)
        Me.grpEDR.Controls.Add(Me.chkElderly)
        Me.grpEDR.Controls.Add(Me.chkDisabled)
        Me.grpEDR.Controls.Add(Me.chkRisk)
        Me.grpEDR.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpEDR.Location = New System.Drawing.Point(16, 64)
        Me.grpEDR.Name = "grpEDR"
        Me.grpEDR.Size = New System.Drawing.Size(304, 72)
        Me.grpEDR.TabIndex = 7
        Me.grpEDR.TabStop = False
        Me.grpEDR.Text = "Eld/Dis/At Risk"
        '
        'opgAllRecords
        '
        Me.opgAllRecords.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.opgAllRecords.CheckedIndex = 0
        Me.opgAllRecords.ItemAppearance = Appearance1
        ValueListItem1.DataValue = True
        ValueListItem1.DisplayText = "All Selected"
        ValueListItem2.DataValue = False
        ValueListItem2.DisplayText = "Any Selected"
        Me.opgAllRecords.Items.Add(ValueListItem1)
        Me.opgAllRecords.Items.Add(ValueListItem2)
        Me.opgAllRecords.Location = New System.Drawing.Point(32, 40)
        Me.opgAllRecords.Name = "opgAllRecords"
        Me.opgAllRecords.Size = New System.Drawing.Size(216, 24)
        Me.opgAllRecords.TabIndex = 3
        Me.opgAllRecords.Text = "All Selected"
        '
        'lblFiscal
        '
        Me.lblFiscal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFiscal.Location = New System.Drawing.Point(16, 40)
        Me.lblFiscal.Name = "lblFiscal"
        Me.lblFiscal.Size = New System.Drawing.Size(80, 24)
        Me.lblFiscal.TabIndex = 5
        Me.lblFiscal.Text = "Fiscal Year"
        Me.lblFiscal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cboStartDt
        '
        DateButton1.Caption = "Today"
        Me.cboStartDt.DateButtons.Add(DateButton1)
        Me.cboStartDt.Location = New System.Drawing.Point(88, 16)
        Me.cboStartDt.Name = "cboStartDt"
        Me.cboStartDt.NonAutoSizeHeight = 23
        Me.cboStartDt.Size = New System.Drawing.Size(96, 21)
        Me.cboStartDt.TabIndex = 2
        '
        'cboEndDt
        '
        DateButton2.Caption = "Today"
        Me.cboEndDt.DateButtons.Add(DateButton2)
        Me.cboEndDt.Location = New System.Drawing.Point(264, 16)
        Me.cboEndDt.Name = "cboEndDt"
        Me.cboEndDt.NonAutoSizeHeight = 23
        Me.cboEndDt.Size = New System.Drawing.Size(96, 21)
        Me.cboEndDt.TabIndex = 4
        '
        'cmdRunRpt
        '
        Me.cmdRunRpt.Location = New System.Drawing.Point(8, 208)
        Me.cmdRunRpt.Name = "cmdRunRpt"
        Me.cmdRunRpt.TabIndex = 10
        Me.cmdRunRpt.Text = "Run Report"
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(88, 208)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.TabIndex = 11
        Me.cmdCancel.Text = "Close"
        '
        'grpOrder
        '
        Me.grpOrder.Controls.Add(Me.optZip)
        Me.grpOrder.Controls.Add(Me.optName)
        Me.grpOrder.Location = New System.Drawing.Point(16, 144)
        Me.grpOrder.Name = "grpOrder"
        Me.grpOrder.Size = New System.Drawing.Size(304, 56)
        Me.grpOrder.TabIndex = 8
        Me.grpOrder.TabStop = False
        Me.grpOrder.Text = "Print Order"
        '
        'optZip
        '
        Me.optZip.Location = New System.Drawing.Point(128, 24)
        Me.optZip.Name = "optZip"
        Me.optZip.TabIndex = 1
        Me.optZip.Text = "Zip Code"
        '
        'optName
        '
        Me.optName.Location = New System.Drawing.Point(16, 24)
        Me.optName.Name = "optName"
        Me.optName.TabIndex = 0
        Me.optName.Text = "Name"
        '
        'grp2
        '
        Me.grp2.Controls.Add(Me.cbo2)
        Me.grp2.Location = New System.Drawing.Point(336, 51)
        Me.grp2.Name = "grp2"
        Me.grp2.Size = New System.Drawing.Size(128, 120)
        Me.grp2.TabIndex = 9
        Me.grp2.TabStop = False
        '
        'cbo2
        '
        Me.cbo2.CheckOnClick = True
        Me.cbo2.Location = New System.Drawing.Point(8, 16)
        Me.cbo2.Name = "cbo2"
        Me.cbo2.Size = New System.Drawing.Size(112, 94)
        Me.cbo2.TabIndex = 0
        '
        'cboProgramYear
        '
        Me.cboProgramYear.Location = New System.Drawing.Point(104, 40)
        Me.cboProgramYear.Name = "cboProgramYear"
        Me.cboProgramYear.Size = New System.Drawing.Size(96, 21)
        Me.cboProgramYear.TabIndex = 6
        Me.cboProgramYear.Text = "ComboBox1"
        '
        'chkCurResident
        '
        Me.chkCurResident.Location = New System.Drawing.Point(328, 184)
        Me.chkCurResident.Name = "chkCurResident"
        Me.chkCurResident.Size = New System.Drawing.Size(160, 24)
        Me.chkCurResident.TabIndex = 12
        Me.chkCurResident.Text = "Add ""or Current Resident"""
        '
        'MultiOptRptFrm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(488, 238)
        Me.Controls.Add(Me.chkCurResident)
        Me.Controls.Add(Me.grp2)
        Me.Controls.Add(Me.grpOrder)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdRunRpt)
        Me.Controls.Add(Me.cboEndDt)
        Me.Controls.Add(Me.cboStartDt)
        Me.Controls.Add(Me.lblFiscal)
        Me.Controls.Add(Me.grpEDR)
        Me.Controls.Add(Me.lblEndDt)
        Me.Controls.Add(Me.lblStartDt)
        Me.Controls.Add(Me.cboProgramYear)
        Me.HelpKeyword = "Overview to Previewing and Printing a form.htm"
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "MultiOptRptFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.cboProgramYear, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.lblStartDt, 0)
        Me.Controls.SetChildIndex(Me.lblEndDt, 0)
        Me.Controls.SetChildIndex(Me.grpEDR, 0)
        Me.Controls.SetChildIndex(Me.lblFiscal, 0)
        Me.Controls.SetChildIndex(Me.cboStartDt, 0)
        Me.Controls.SetChildIndex(Me.cboEndDt, 0)
        Me.Controls.SetChildIndex(Me.cmdRunRpt, 0)
        Me.Controls.SetChildIndex(Me.cmdCancel, 0)
        Me.Controls.SetChildIndex(Me.grpOrder, 0)
        Me.Controls.SetChildIndex(Me.grp2, 0)
        Me.Controls.SetChildIndex(Me.chkCurResident, 0)
        Me.grpEDR.ResumeLayout(False)
        CType(Me.opgAllRecords, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStartDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEndDt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpOrder.ResumeLayout(False)
        Me.grp2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpEDR As System.Windows.Forms.GroupBox
    Friend WithEvents lblEndDt As System.Windows.Forms.Label
    Friend WithEvents lblStartDt As System.Windows.Forms.Label
    Friend WithEvents chkElderly As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkDisabled As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkRisk As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents lblFiscal As System.Windows.Forms.Label
    Friend WithEvents cboStartDt As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents cboEndDt As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents opgAllRecords As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdRunRpt As Infragistics.Win.Misc.UltraButton
    Friend WithEvents grpOrder As System.Windows.Forms.GroupBox
    Friend WithEvents optZip As System.Windows.Forms.RadioButton
    Friend WithEvents optName As System.Windows.Forms.RadioButton
    Friend WithEvents grp2 As System.Windows.Forms.GroupBox
    Friend WithEvents cbo2 As System.Windows.Forms.CheckedListBox
    Friend WithEvents cboProgramYear As System.Windows.Forms.ComboBox
    Friend WithEvents chkCurResident As System.Windows.Forms.CheckBox
End Class
