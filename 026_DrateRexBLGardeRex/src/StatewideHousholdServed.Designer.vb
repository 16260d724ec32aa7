<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StatewideHousholdServed
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AgencyName", 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AgencyKey", 1)
        Me.GenerateRptBtn = New System.Windows.Forms.Button()
        Me.ddlProgramYear = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.ddlEAPAgency = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cboFundPrograms = New System.Windows.Forms.CheckedListBox()
        Me.cboEndDt = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.cboStartDt = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        CType(Me.ddlProgramYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ddlEAPAgency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEndDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStartDt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkIsDirty
        '
        Me.chkIsDirty.Location = New System.Drawing.Point(-59, 4)
        '
        'GenerateRptBtn
        '
        Me.GenerateRptBtn.Location = New System.Drawing.Point(115, 184)
        Me.GenerateRptBtn.Name = "GenerateRptBtn"
        Me.GenerateRptBtn.Size = New System.Drawing.Size(138, 23)
        Me.GenerateRptBtn.TabIndex = 30
        Me.GenerateRptBtn.Text = "Generate Report"
        Me.GenerateRptBtn.UseVisualStyleBackColor = True
        '
        'ddlProgramYear
        '
        Appearance1.FontData.SizeInPoints = 10.0!
        Appearance1.ForeColorDisabled = System.Drawing.Color.Black
        Me.ddlProgramYear.Appearance = Appearance1
        Me.ddlProgramYear.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.ddlProgramYear.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.ddlProgramYear.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.ddlProgramYear.Location = New System.Drawing.Point(23, 69)
        Me.ddlProgramYear.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ddlProgramYear.Name = "ddlProgramYear"
        Me.ddlProgramYear.Size = New System.Drawing.Size(133, 25)
        Me.ddlProgramYear.TabIndex = 31
        '
        'ddlEAPAgency
        '
        Appearance2.FontData.SizeInPoints = 10.0!
        Appearance2.ForeColorDisabled = System.Drawing.Color.Black
        Me.ddlEAPAgency.Appearance = Appearance2
        Me.ddlEAPAgency.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.ddlEAPAgency.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.ProportionalResize = True
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2})
        Me.ddlEAPAgency.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ddlEAPAgency.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.ddlEAPAgency.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.ddlEAPAgency.Location = New System.Drawing.Point(23, 23)
        Me.ddlEAPAgency.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ddlEAPAgency.Name = "ddlEAPAgency"
        Me.ddlEAPAgency.Size = New System.Drawing.Size(336, 25)
        Me.ddlEAPAgency.TabIndex = 34
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(23, 51)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 13)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "EAP Program Year"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(162, 51)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 13)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "Fund Programs"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(23, 97)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 13)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "Start Date"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(23, 3)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 13)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "EAP Agency"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(23, 141)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 13)
        Me.Label7.TabIndex = 46
        Me.Label7.Text = "End Date"
        '
        'cboFundPrograms
        '
        Me.cboFundPrograms.CheckOnClick = True
        Me.cboFundPrograms.Location = New System.Drawing.Point(162, 69)
        Me.cboFundPrograms.Name = "cboFundPrograms"
        Me.cboFundPrograms.Size = New System.Drawing.Size(196, 109)
        Me.cboFundPrograms.TabIndex = 47
        '
        'cboEndDt
        '
        Me.cboEndDt.BackColor = System.Drawing.SystemColors.Window
        Me.cboEndDt.DateButtons.Add(DateButton1)
        Me.cboEndDt.Location = New System.Drawing.Point(23, 157)
        Me.cboEndDt.Name = "cboEndDt"
        Me.cboEndDt.NonAutoSizeHeight = 23
        Me.cboEndDt.Size = New System.Drawing.Size(133, 21)
        Me.cboEndDt.TabIndex = 51
        Me.cboEndDt.Value = ""
        '
        'cboStartDt
        '
        Me.cboStartDt.BackColor = System.Drawing.SystemColors.Window
        Me.cboStartDt.DateButtons.Add(DateButton2)
        Me.cboStartDt.Location = New System.Drawing.Point(23, 113)
        Me.cboStartDt.Name = "cboStartDt"
        Me.cboStartDt.NonAutoSizeHeight = 23
        Me.cboStartDt.Size = New System.Drawing.Size(133, 21)
        Me.cboStartDt.TabIndex = 50
        Me.cboStartDt.Value = ""
        '
        'StatewideHousholdServed
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(370, 216)
        Me.Controls.Add(Me.cboEndDt)
        Me.Controls.Add(Me.cboStartDt)
        Me.Controls.Add(Me.cboFundPrograms)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ddlEAPAgency)
        Me.Controls.Add(Me.ddlProgramYear)
        Me.Controls.Add(Me.GenerateRptBtn)
        Me.MaximizeBox = False
        Me.Name = "StatewideHousholdServed"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Statewide Household Served"
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.GenerateRptBtn, 0)
        Me.Controls.SetChildIndex(Me.ddlProgramYear, 0)
        Me.Controls.SetChildIndex(Me.ddlEAPAgency, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.cboFundPrograms, 0)
        Me.Controls.SetChildIndex(Me.cboStartDt, 0)
        Me.Controls.SetChildIndex(Me.cboEndDt, 0)
        CType(Me.ddlProgramYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ddlEAPAgency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEndDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStartDt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GenerateRptBtn As System.Windows.Forms.Button
    Friend WithEvents ddlProgramYear As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents ddlEAPAgency As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboFundPrograms As System.Windows.Forms.CheckedListBox
    Friend WithEvents cboEndDt As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents cboStartDt As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
End Class
