<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FiscalSummary
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents btnOk As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cboDate As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Me.lblDate = New System.Windows.Forms.Label
        Me.btnOk = New Infragistics.Win.Misc.UltraButton
        Me.cboDate = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        CType(Me.cboDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkIsDirty
        '
        Me.chkIsDirty.Name = "chkIsDirty"
        '
        'lblDate
        '
        Me.lblDate.Location = New System.Drawing.Point(40, 40)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(102, 24)
        Me.lblDate.TabIndex = 37
        Me.lblDate.Text = "Transmittal Date:"
        Me.lblDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(104, 88)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(80, 24)
        Me.btnOk.TabIndex = 38
        Me.btnOk.Text = "Ok"
        '
        'cboDate
        '
        DateButton1.Caption = "Today"
        Me.cboDate.DateButtons.Add(DateButton1)
        Me.cboDate.Location = New System.Drawing.Point(160, 40)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.NonAutoSizeHeight = 23
        Me.cboDate.Size = New System.Drawing.Size(88, 21)
        Me.cboDate.TabIndex = 39
        '
        'FiscalSummary
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(292, 125)
        Me.Controls.Add(Me.cboDate)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.lblDate)
        Me.Name = "FiscalSummary"
        Me.Text = "Fiscal Summary"
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.lblDate, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.cboDate, 0)
        CType(Me.cboDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
