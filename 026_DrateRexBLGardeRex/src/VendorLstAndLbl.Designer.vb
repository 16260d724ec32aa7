Partial Class VendorLstAndLbl
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents uosOrder As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmdPreview As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cboVendorType As System.Windows.Forms.ComboBox
    Friend WithEvents uosVendorType As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Me.uosOrder = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.cmdPreview = New Infragistics.Win.Misc.UltraButton
        Me.cmdCancel = New Infragistics.Win.Misc.UltraButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cboVendorType = New System.Windows.Forms.ComboBox
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.uosVendorType = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        CType(Me.uosOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.uosVendorType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkIsDirty
        '
        Me.chkIsDirty.Name = "chkIsDirty"
        Me.chkIsDirty.TabIndex = 0
        '
        'uosOrder
        '
        Me.uosOrder.BorderStyle = Infragistics.Win.UIElementBorderStyle.Etched
        Appearance1.BorderColor = System.Drawing.Color.Gray
        Me.uosOrder.ItemAppearance = Appearance1
        Me.uosOrder.ItemOrigin = New System.Drawing.Point(10, 5)
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Ordered by Name"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Order by Vendor Code"
        Me.uosOrder.Items.Add(ValueListItem1)
        Me.uosOrder.Items.Add(ValueListItem2)
        Me.uosOrder.ItemSpacingVertical = 7
        Me.uosOrder.Location = New System.Drawing.Point(32, 32)
        Me.uosOrder.Name = "uosOrder"
        Me.uosOrder.Size = New System.Drawing.Size(176, 56)
        Me.uosOrder.TabIndex = 2
        Me.uosOrder.TextIndentation = 2
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(32, 16)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(100, 16)
        Me.UltraLabel1.TabIndex = 1
        Me.UltraLabel1.Text = "Select the Order"
        '
        'cmdPreview
        '
        Me.cmdPreview.Location = New System.Drawing.Point(16, 296)
        Me.cmdPreview.Name = "cmdPreview"
        Me.cmdPreview.Size = New System.Drawing.Size(88, 23)
        Me.cmdPreview.TabIndex = 7
        Me.cmdPreview.Text = "&Preview"
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(136, 296)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(88, 23)
        Me.cmdCancel.TabIndex = 8
        Me.cmdCancel.Text = "&Cancel"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cboVendorType)
        Me.GroupBox1.Location = New System.Drawing.Point(32, 112)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(176, 48)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        '
        'cboVendorType
        '
        Me.cboVendorType.Location = New System.Drawing.Point(8, 16)
        Me.cboVendorType.Name = "cboVendorType"
        Me.cboVendorType.Size = New System.Drawing.Size(160, 21)
        Me.cboVendorType.TabIndex = 0
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(32, 96)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(144, 14)
        Me.UltraLabel3.TabIndex = 3
        Me.UltraLabel3.Text = "Select the Vendor Type"
        '
        'uosVendorType
        '
        Me.uosVendorType.BorderStyle = Infragistics.Win.UIElementBorderStyle.Etched
        Appearance4.BorderColor = System.Drawing.Color.Gray
        Me.uosVendorType.ItemAppearance = Appearance4
        Me.uosVendorType.ItemOrigin = New System.Drawing.Point(10, 5)
        ValueListItem3.DataValue = 0
        ValueListItem3.DisplayText = "All Vendors"
        ValueListItem4.DataValue = 1
        ValueListItem4.DisplayText = "Electric Vendors"
        ValueListItem5.DataValue = 2
        ValueListItem5.DisplayText = "Heating Fuel Vendors"
        ValueListItem6.DataValue = 3
        ValueListItem6.DisplayText = "Bulk Fuel Vendors"
        Me.uosVendorType.Items.Add(ValueListItem3)
        Me.uosVendorType.Items.Add(ValueListItem4)
        Me.uosVendorType.Items.Add(ValueListItem5)
        Me.uosVendorType.Items.Add(ValueListItem6)
        Me.uosVendorType.ItemSpacingVertical = 7
        Me.uosVendorType.Location = New System.Drawing.Point(32, 184)
        Me.uosVendorType.Name = "uosVendorType"
        Me.uosVendorType.Size = New System.Drawing.Size(176, 96)
        Me.uosVendorType.TabIndex = 6
        Me.uosVendorType.TextIndentation = 2
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(32, 168)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(144, 16)
        Me.UltraLabel2.TabIndex = 5
        Me.UltraLabel2.Text = "Select the Vendor Type"
        '
        'VendorLstAndLbl
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(240, 334)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdPreview)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.uosOrder)
        Me.Controls.Add(Me.uosVendorType)
        Me.Controls.Add(Me.UltraLabel2)
        Me.HelpKeyword = "Overview to Previewing and Printing a form.htm"
        Me.MaximizeBox = False
        Me.Name = "VendorLstAndLbl"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vendor List & Labels"
        Me.Controls.SetChildIndex(Me.UltraLabel2, 0)
        Me.Controls.SetChildIndex(Me.uosVendorType, 0)
        Me.Controls.SetChildIndex(Me.uosOrder, 0)
        Me.Controls.SetChildIndex(Me.UltraLabel1, 0)
        Me.Controls.SetChildIndex(Me.cmdPreview, 0)
        Me.Controls.SetChildIndex(Me.cmdCancel, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.UltraLabel3, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        CType(Me.uosOrder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.uosVendorType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
