Imports DrateRex.BL.WelleFen

Partial Class VendFundTransFrm
    Inherits RIAAFormBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Overloads Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region "Controls"
    Friend WithEvents lblFirstName As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents chkSelectAll As System.Windows.Forms.CheckBox
    Friend WithEvents uosOrder As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboVendor As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtEndClaimDate As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents chkFundSrcs As System.Windows.Forms.CheckedListBox
#End Region

#Region "InitializeComponents"
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EAPVendorKey", 0, Nothing, 62912407, 0, 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VendorName", 1, Nothing, 62912407, 1, 0)
        Dim NewGroup0 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("NewGroup0", 62912407)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VendFundTransFrm))
        Me.lblFirstName = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.chkSelectAll = New System.Windows.Forms.CheckBox()
        Me.uosOrder = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cboVendor = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtEndClaimDate = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.chkFundSrcs = New System.Windows.Forms.CheckedListBox()
        CType(Me.uosOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.cboVendor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.txtEndClaimDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblFirstName
        '
        Me.lblFirstName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstName.Location = New System.Drawing.Point(16, 16)
        Me.lblFirstName.Name = "lblFirstName"
        Me.lblFirstName.Size = New System.Drawing.Size(224, 40)
        Me.lblFirstName.TabIndex = 29
        Me.lblFirstName.Text = "Select the funding sources you want to use, then click OK"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(176, 504)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 82
        Me.Button1.Text = "Cancel"
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(96, 504)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 23)
        Me.cmdOK.TabIndex = 81
        Me.cmdOK.Text = "OK"
        '
        'chkSelectAll
        '
        Me.chkSelectAll.Location = New System.Drawing.Point(16, 272)
        Me.chkSelectAll.Name = "chkSelectAll"
        Me.chkSelectAll.Size = New System.Drawing.Size(184, 24)
        Me.chkSelectAll.TabIndex = 83
        Me.chkSelectAll.Text = "Select All Funding Sources"
        '
        'uosOrder
        '
        Me.uosOrder.BorderStyle = CType(9, Infragistics.Win.UIElementBorderStyle)
        Me.uosOrder.CheckedIndex = 0
        Me.uosOrder.ItemOrigin = New System.Drawing.Point(10, 5)
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Order the transmittal alphabetically"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Order the transmittal by account number"
        Me.uosOrder.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.uosOrder.ItemSpacingVertical = 7
        Me.uosOrder.Location = New System.Drawing.Point(16, 312)
        Me.uosOrder.Name = "uosOrder"
        Me.uosOrder.Size = New System.Drawing.Size(240, 56)
        Me.uosOrder.TabIndex = 84
        Me.uosOrder.Text = "Order the transmittal alphabetically"
        Me.uosOrder.TextIndentation = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cboVendor)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 384)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(240, 48)
        Me.GroupBox1.TabIndex = 86
        Me.GroupBox1.TabStop = False
        '
        'cboVendor
        '
        Me.cboVendor.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        UltraGridBand1.ColHeadersVisible = False
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Width = 190
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2})
        UltraGridBand1.GroupHeadersVisible = False
        NewGroup0.Key = "NewGroup0"
        UltraGridBand1.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {NewGroup0})
        Me.cboVendor.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.cboVendor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        Me.cboVendor.Location = New System.Drawing.Point(16, 16)
        Me.cboVendor.Name = "cboVendor"
        Me.cboVendor.Size = New System.Drawing.Size(208, 22)
        Me.cboVendor.TabIndex = 0
        Me.cboVendor.ValueMember = "EAPVendorKey"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 372)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 87
        Me.Label2.Text = "Select the Vendor"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 296)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 85
        Me.Label1.Text = "Select the Order"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 436)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(208, 16)
        Me.Label3.TabIndex = 88
        Me.Label3.Text = "Select the Claim End Date "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtEndClaimDate)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 448)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(240, 48)
        Me.GroupBox2.TabIndex = 89
        Me.GroupBox2.TabStop = False
        '
        'txtEndClaimDate
        '
        Me.txtEndClaimDate.Location = New System.Drawing.Point(8, 16)
        Me.txtEndClaimDate.Name = "txtEndClaimDate"
        Me.txtEndClaimDate.Size = New System.Drawing.Size(224, 21)
        Me.txtEndClaimDate.TabIndex = 0
        '
        'chkFundSrcs
        '
        Me.chkFundSrcs.FormattingEnabled = True
        Me.chkFundSrcs.Location = New System.Drawing.Point(16, 61)
        Me.chkFundSrcs.Name = "chkFundSrcs"
        Me.chkFundSrcs.Size = New System.Drawing.Size(240, 199)
        Me.chkFundSrcs.TabIndex = 90
        '
        'VendFundTransFrm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(272, 534)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.chkFundSrcs)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.uosOrder)
        Me.Controls.Add(Me.chkSelectAll)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.lblFirstName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.HelpKeyword = "Running Transmittals.htm"
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "VendFundTransFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Funding Sources"
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.lblFirstName, 0)
        Me.Controls.SetChildIndex(Me.cmdOK, 0)
        Me.Controls.SetChildIndex(Me.Button1, 0)
        Me.Controls.SetChildIndex(Me.chkSelectAll, 0)
        Me.Controls.SetChildIndex(Me.uosOrder, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.chkFundSrcs, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        CType(Me.uosOrder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.cboVendor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.txtEndClaimDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
