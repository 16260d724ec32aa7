Partial Class TransmittalSelect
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
    Friend WithEvents uosOrder As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents lblOrder As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents lblDesc As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Me.lblOrder = New System.Windows.Forms.Label
        Me.uosOrder = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.lblDesc = New System.Windows.Forms.Label
        Me.bthPrint = New Infragistics.Win.Misc.UltraButton
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.txtSelect = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        CType(Me.uosOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkIsDirty
        '
        Me.chkIsDirty.Name = "chkIsDirty"
        '
        'lblOrder
        '
        Me.lblOrder.Location = New System.Drawing.Point(16, 80)
        Me.lblOrder.Name = "lblOrder"
        Me.lblOrder.Size = New System.Drawing.Size(100, 16)
        Me.lblOrder.TabIndex = 86
        Me.lblOrder.Text = "Select the Order"
        '
        'uosOrder
        '
        Me.uosOrder.BorderStyle = Infragistics.Win.UIElementBorderStyle.RaisedSoft
        Me.uosOrder.ItemAppearance = Appearance14
        Me.uosOrder.ItemOrigin = New System.Drawing.Point(10, 5)
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Order alphabetically"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Order by account number"
        Me.uosOrder.Items.Add(ValueListItem1)
        Me.uosOrder.Items.Add(ValueListItem2)
        Me.uosOrder.ItemSpacingVertical = 7
        Me.uosOrder.Location = New System.Drawing.Point(16, 96)
        Me.uosOrder.Name = "uosOrder"
        Me.uosOrder.Size = New System.Drawing.Size(264, 56)
        Me.uosOrder.TabIndex = 1
        Me.uosOrder.TextIndentation = 2
        '
        'lblDesc
        '
        Me.lblDesc.Location = New System.Drawing.Point(16, 8)
        Me.lblDesc.Name = "lblDesc"
        Me.lblDesc.Size = New System.Drawing.Size(264, 40)
        Me.lblDesc.TabIndex = 91
        '
        'bthPrint
        '
        Me.bthPrint.Location = New System.Drawing.Point(112, 168)
        Me.bthPrint.Name = "bthPrint"
        Me.bthPrint.TabIndex = 2
        Me.bthPrint.Text = "&Print"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(200, 168)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "&Cancel"
        '
        'txtSelect
        '
        Me.txtSelect.AlwaysInEditMode = True
        Me.txtSelect.Location = New System.Drawing.Point(16, 48)
        Me.txtSelect.Name = "txtSelect"
        Me.txtSelect.Size = New System.Drawing.Size(264, 21)
        Me.txtSelect.TabIndex = 0
        '
        'TransmittalSelect
        '
        Me.AcceptButton = Me.bthPrint
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(296, 206)
        Me.Controls.Add(Me.txtSelect)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.bthPrint)
        Me.Controls.Add(Me.lblDesc)
        Me.Controls.Add(Me.uosOrder)
        Me.Controls.Add(Me.lblOrder)
        Me.HelpKeyword = "Printing Transmittals Summaries Batches.htm"
        Me.MaximizeBox = False
        Me.Name = "TransmittalSelect"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.lblOrder, 0)
        Me.Controls.SetChildIndex(Me.uosOrder, 0)
        Me.Controls.SetChildIndex(Me.lblDesc, 0)
        Me.Controls.SetChildIndex(Me.bthPrint, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.txtSelect, 0)
        CType(Me.uosOrder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents bthPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtSelect As Infragistics.Win.UltraWinEditors.UltraTextEditor
End Class
