<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TransBreakFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtTransmittalNumber = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtBatchNumber = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnDetails = New Infragistics.Win.Misc.UltraButton
        Me.btnSummary = New Infragistics.Win.Misc.UltraButton
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.Panel1.SuspendLayout()
        CType(Me.txtTransmittalNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBatchNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkIsDirty
        '
        Me.chkIsDirty.Name = "chkIsDirty"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(392, 32)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "This will generate a report of a the breakdown of clients and dollars on transmit" & _
            "tals based on the remote site where the claim was entered."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.txtTransmittalNumber)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtBatchNumber)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(16, 48)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(376, 120)
        Me.Panel1.TabIndex = 27
        '
        'txtTransmittalNumber
        '
        Me.txtTransmittalNumber.Location = New System.Drawing.Point(216, 80)
        Me.txtTransmittalNumber.Name = "txtTransmittalNumber"
        Me.txtTransmittalNumber.Size = New System.Drawing.Size(144, 21)
        Me.txtTransmittalNumber.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(96, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 24)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Batch Number:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(144, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 23)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "OR"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtBatchNumber
        '
        Me.txtBatchNumber.Location = New System.Drawing.Point(176, 16)
        Me.txtBatchNumber.MaxValue = 99999
        Me.txtBatchNumber.MinValue = 1
        Me.txtBatchNumber.Name = "txtBatchNumber"
        Me.txtBatchNumber.Nullable = True
        Me.txtBatchNumber.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtBatchNumber.Size = New System.Drawing.Size(104, 21)
        Me.txtBatchNumber.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(216, 24)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Transmittal Number (MMDDYYYYXXXX):"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnDetails
        '
        Me.btnDetails.Location = New System.Drawing.Point(208, 184)
        Me.btnDetails.Name = "btnDetails"
        Me.btnDetails.Size = New System.Drawing.Size(104, 23)
        Me.btnDetails.TabIndex = 30
        Me.btnDetails.Text = "Print &Details"
        '
        'btnSummary
        '
        Me.btnSummary.Location = New System.Drawing.Point(96, 184)
        Me.btnSummary.Name = "btnSummary"
        Me.btnSummary.Size = New System.Drawing.Size(104, 23)
        Me.btnSummary.TabIndex = 29
        Me.btnSummary.Text = "Print &Summary"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(320, 184)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 31
        Me.btnCancel.Text = "&Cancel"
        '
        'TransBreakFrm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(408, 222)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSummary)
        Me.Controls.Add(Me.btnDetails)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.HelpKeyword = "Client Reports.htm"
        Me.MaximizeBox = False
        Me.Name = "TransBreakFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transmittal Breakdown by Remote Sites"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.btnDetails, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.btnSummary, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Panel1.ResumeLayout(False)
        CType(Me.txtTransmittalNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBatchNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnDetails As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSummary As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtBatchNumber As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtTransmittalNumber As Infragistics.Win.UltraWinEditors.UltraTextEditor
End Class
