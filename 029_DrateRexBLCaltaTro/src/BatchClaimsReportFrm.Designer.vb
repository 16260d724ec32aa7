<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BatchClaimsReportFrm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents cboMassClaimBatches As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbPrintLabels As System.Windows.Forms.CheckBox
    Friend WithEvents grpOrder As System.Windows.Forms.GroupBox
    Friend WithEvents cbOrderByZip As System.Windows.Forms.CheckBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cboMassClaimBatches = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cbPrintLabels = New System.Windows.Forms.CheckBox
        Me.grpOrder = New System.Windows.Forms.GroupBox
        Me.cbOrderByZip = New System.Windows.Forms.CheckBox
        Me.grpOrder.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdPrint
        '
        Me.cmdPrint.Location = New System.Drawing.Point(144, 160)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.TabIndex = 0
        Me.cmdPrint.Text = "Print"
        '
        'cboMassClaimBatches
        '
        Me.cboMassClaimBatches.Location = New System.Drawing.Point(8, 80)
        Me.cboMassClaimBatches.Name = "cboMassClaimBatches"
        Me.cboMassClaimBatches.Size = New System.Drawing.Size(216, 21)
        Me.cboMassClaimBatches.TabIndex = 1
        Me.cboMassClaimBatches.Text = "ComboBox1"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(208, 64)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Select a Batch to print and click the print button.  Check the 'Print Labels' che" & _
            "ck box to print labels. Labels will be ordered by Last Name unless 'Order By Zip" & _
            "code' is checked."
        '
        'cbPrintLabels
        '
        Me.cbPrintLabels.Location = New System.Drawing.Point(8, 16)
        Me.cbPrintLabels.Name = "cbPrintLabels"
        Me.cbPrintLabels.Size = New System.Drawing.Size(88, 16)
        Me.cbPrintLabels.TabIndex = 3
        Me.cbPrintLabels.Text = "Print Labels"
        '
        'grpOrder
        '
        Me.grpOrder.Controls.Add(Me.cbOrderByZip)
        Me.grpOrder.Controls.Add(Me.cbPrintLabels)
        Me.grpOrder.Location = New System.Drawing.Point(8, 112)
        Me.grpOrder.Name = "grpOrder"
        Me.grpOrder.Size = New System.Drawing.Size(216, 40)
        Me.grpOrder.TabIndex = 4
        Me.grpOrder.TabStop = False
        '
        'cbOrderByZip
        '
        Me.cbOrderByZip.Location = New System.Drawing.Point(96, 16)
        Me.cbOrderByZip.Name = "cbOrderByZip"
        Me.cbOrderByZip.Size = New System.Drawing.Size(112, 16)
        Me.cbOrderByZip.TabIndex = 4
        Me.cbOrderByZip.Text = "Order By Zipcode"
        '
        'BatchClaimsReportFrm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(232, 198)
        Me.Controls.Add(Me.grpOrder)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cboMassClaimBatches)
        Me.Controls.Add(Me.cmdPrint)
        Me.Name = "BatchClaimsReportFrm"
        Me.Text = "BatchClaimsReportFrm"
        Me.grpOrder.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
