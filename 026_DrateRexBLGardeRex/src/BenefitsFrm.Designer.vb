<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BenefitsFrm
    Inherits WelleFen.RIAAFormBase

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
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Me.cboEndDt = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.cboStartDt = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.lblEndDt = New System.Windows.Forms.Label
        Me.lblStartDt = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.ddlFundingProgram = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.lblVariable = New System.Windows.Forms.Label
        Me.cmdRunRpt = New System.Windows.Forms.Button
        Me.txtVariable = New System.Windows.Forms.TextBox
        CType(Me.cboEndDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStartDt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ddlFundingProgram, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboEndDt
        '
        Me.cboEndDt.BackColor = System.Drawing.SystemColors.Window
        Me.cboEndDt.DateButtons.Add(DateButton1)
        Me.cboEndDt.Location = New System.Drawing.Point(210, 98)
        Me.cboEndDt.Name = "cboEndDt"
        Me.cboEndDt.NonAutoSizeHeight = 23
        Me.cboEndDt.Size = New System.Drawing.Size(88, 21)
        Me.cboEndDt.TabIndex = 2
        Me.cboEndDt.Value = ""
        '
        'cboStartDt
        '
        Me.cboStartDt.BackColor = System.Drawing.SystemColors.Window
        Me.cboStartDt.DateButtons.Add(DateButton2)
        Me.cboStartDt.Location = New System.Drawing.Point(210, 61)
        Me.cboStartDt.Name = "cboStartDt"
        Me.cboStartDt.NonAutoSizeHeight = 23
        Me.cboStartDt.Size = New System.Drawing.Size(88, 21)
        Me.cboStartDt.TabIndex = 1
        Me.cboStartDt.Value = ""
        '
        'lblEndDt
        '
        Me.lblEndDt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndDt.Location = New System.Drawing.Point(12, 99)
        Me.lblEndDt.Name = "lblEndDt"
        Me.lblEndDt.Size = New System.Drawing.Size(170, 16)
        Me.lblEndDt.TabIndex = 28
        Me.lblEndDt.Text = "End Date"
        Me.lblEndDt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStartDt
        '
        Me.lblStartDt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartDt.Location = New System.Drawing.Point(12, 62)
        Me.lblStartDt.Name = "lblStartDt"
        Me.lblStartDt.Size = New System.Drawing.Size(170, 16)
        Me.lblStartDt.TabIndex = 26
        Me.lblStartDt.Text = "Start Date"
        Me.lblStartDt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 21)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(126, 16)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "Funding Program"
        '
        'ddlFundingProgram
        '
        Appearance8.FontData.SizeInPoints = 10.0!
        Appearance8.ForeColorDisabled = System.Drawing.Color.Black
        Me.ddlFundingProgram.Appearance = Appearance8
        Me.ddlFundingProgram.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.ddlFundingProgram.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.ddlFundingProgram.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        Me.ddlFundingProgram.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.ddlFundingProgram.Location = New System.Drawing.Point(163, 21)
        Me.ddlFundingProgram.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ddlFundingProgram.Name = "ddlFundingProgram"
        Me.ddlFundingProgram.Size = New System.Drawing.Size(135, 25)
        Me.ddlFundingProgram.TabIndex = 0
        '
        'lblVariable
        '
        Me.lblVariable.AutoSize = True
        Me.lblVariable.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVariable.Location = New System.Drawing.Point(11, 131)
        Me.lblVariable.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblVariable.Name = "lblVariable"
        Me.lblVariable.Size = New System.Drawing.Size(145, 16)
        Me.lblVariable.TabIndex = 42
        Me.lblVariable.Text = "Poverty Percentage"
        '
        'cmdRunRpt
        '
        Me.cmdRunRpt.Location = New System.Drawing.Point(223, 165)
        Me.cmdRunRpt.Name = "cmdRunRpt"
        Me.cmdRunRpt.Size = New System.Drawing.Size(75, 23)
        Me.cmdRunRpt.TabIndex = 4
        Me.cmdRunRpt.Text = "Run Report"
        '
        'txtVariable
        '
        Me.txtVariable.Location = New System.Drawing.Point(163, 130)
        Me.txtVariable.Name = "txtVariable"
        Me.txtVariable.Size = New System.Drawing.Size(135, 20)
        Me.txtVariable.TabIndex = 3
        '
        'BenefitsFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(309, 219)
        Me.Controls.Add(Me.txtVariable)
        Me.Controls.Add(Me.cmdRunRpt)
        Me.Controls.Add(Me.lblVariable)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ddlFundingProgram)
        Me.Controls.Add(Me.cboEndDt)
        Me.Controls.Add(Me.cboStartDt)
        Me.Controls.Add(Me.lblEndDt)
        Me.Controls.Add(Me.lblStartDt)
        Me.Name = "BenefitsFrm"
        Me.Text = "Benefits Reports"
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.lblStartDt, 0)
        Me.Controls.SetChildIndex(Me.lblEndDt, 0)
        Me.Controls.SetChildIndex(Me.cboStartDt, 0)
        Me.Controls.SetChildIndex(Me.cboEndDt, 0)
        Me.Controls.SetChildIndex(Me.ddlFundingProgram, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.lblVariable, 0)
        Me.Controls.SetChildIndex(Me.cmdRunRpt, 0)
        Me.Controls.SetChildIndex(Me.txtVariable, 0)
        CType(Me.cboEndDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStartDt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ddlFundingProgram, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboEndDt As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents cboStartDt As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents lblEndDt As System.Windows.Forms.Label
    Friend WithEvents lblStartDt As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ddlFundingProgram As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents lblVariable As System.Windows.Forms.Label
    Friend WithEvents cmdRunRpt As System.Windows.Forms.Button
    Friend WithEvents txtVariable As System.Windows.Forms.TextBox
End Class
