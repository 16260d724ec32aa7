<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class LineItemMgmtFrm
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Band 0", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ProgramYear", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Descending, False)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ProgramGroupDescription")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ADMSProgramKey", 0)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineItemGroupDescription", 1)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineItemTypeDesc", 2)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ProgramLineItemKey", 3)
        Dim ValueList1 As Infragistics.Win.ValueList = New Infragistics.Win.ValueList(18480987)
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel
        Me.btnClose = New Infragistics.Win.Misc.UltraButton
        Me.btnSearch = New Infragistics.Win.Misc.UltraButton
        Me.lblSearch = New Infragistics.Win.Misc.UltraLabel
        Me.cboEVDELINFundingProgram = New System.Windows.Forms.ComboBox
        Me.LineItemData = New CymeNia.ADMS.Claims.RIAALineItemMaintenanceData
        Me.grdLineItems = New Infragistics.Win.UltraWinGrid.UltraGrid
        CType(Me.LineItemData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdLineItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel7
        '
        Me.UltraLabel7.Location = New System.Drawing.Point(12, 14)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(134, 24)
        Me.UltraLabel7.TabIndex = 138
        Me.UltraLabel7.Text = "EVDELIN Funding Program:"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(726, 234)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 139
        Me.btnClose.Text = "Close"
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.Enabled = False
        Me.btnSearch.Location = New System.Drawing.Point(642, 234)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch.TabIndex = 140
        Me.btnSearch.Text = "Search"
        '
        'lblSearch
        '
        Me.lblSearch.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Appearance1.ForeColor = System.Drawing.Color.Red
        Me.lblSearch.Appearance = Appearance1
        Me.lblSearch.Location = New System.Drawing.Point(12, 239)
        Me.lblSearch.Name = "lblSearch"
        Me.lblSearch.Size = New System.Drawing.Size(591, 18)
        Me.lblSearch.TabIndex = 141
        '
        'cboEVDELINFundingProgram
        '
        Me.cboEVDELINFundingProgram.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboEVDELINFundingProgram.FormattingEnabled = True
        Me.cboEVDELINFundingProgram.Location = New System.Drawing.Point(168, 11)
        Me.cboEVDELINFundingProgram.Name = "cboEVDELINFundingProgram"
        Me.cboEVDELINFundingProgram.Size = New System.Drawing.Size(200, 21)
        Me.cboEVDELINFundingProgram.TabIndex = 142
        '
        'LineItemData
        '
        Me.LineItemData.DataSetName = "EVDELINLineItemMaintenanceData"
        Me.LineItemData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'grdLineItems
        '
        Me.grdLineItems.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdLineItems.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn1.Header.Caption = "Program Year"
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 199
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.Caption = "Line Item Group"
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.Width = 292
        UltraGridColumn5.Header.Caption = "Line Item Type"
        UltraGridColumn5.Header.VisiblePosition = 3
        UltraGridColumn5.Width = 277
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Hidden = True
        UltraGridColumn6.Width = 107
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6})
        Me.grdLineItems.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.grdLineItems.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.grdLineItems.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.grdLineItems.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.grdLineItems.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.grdLineItems.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.grdLineItems.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        ValueList1.Key = "ProgramYears"
        Me.grdLineItems.DisplayLayout.ValueLists.AddRange(New Infragistics.Win.ValueList() {ValueList1})
        Me.grdLineItems.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdLineItems.Location = New System.Drawing.Point(12, 38)
        Me.grdLineItems.Name = "grdLineItems"
        Me.grdLineItems.Size = New System.Drawing.Size(789, 190)
        Me.grdLineItems.TabIndex = 146
        '
        'LineItemMgmtFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(805, 269)
        Me.Controls.Add(Me.grdLineItems)
        Me.Controls.Add(Me.cboEVDELINFundingProgram)
        Me.Controls.Add(Me.lblSearch)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.UltraLabel7)
        Me.Name = "LineItemMgmtFrm"
        Me.Text = "DMS Line Item Management"
        Me.Controls.SetChildIndex(Me.UltraLabel7, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.btnSearch, 0)
        Me.Controls.SetChildIndex(Me.lblSearch, 0)
        Me.Controls.SetChildIndex(Me.cboEVDELINFundingProgram, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.grdLineItems, 0)
        CType(Me.LineItemData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdLineItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnClose As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSearch As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblSearch As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cboEVDELINFundingProgram As System.Windows.Forms.ComboBox
    Friend WithEvents LineItemData As CymeNia.ADMS.Claims.RIAALineItemMaintenanceData
    Friend WithEvents grdLineItems As Infragistics.Win.UltraWinGrid.UltraGrid
End Class
