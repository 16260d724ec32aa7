<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AwardBalancesFrm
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
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("LineItems", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineItemGroupKey")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ProgramLineItemKey")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineItemGroupDescription")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineItemTypeDesc")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DisplayOrder")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BudgetAmount")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TotalSubmittedClaims")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TotalPaidClaims")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BalanceToClaim")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TotalReturnOfFundsClaimed")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ObligatedFunds", 0)
        Dim ValueList2 As Infragistics.Win.ValueList = New Infragistics.Win.ValueList(18480987)
        Me.EAPProgramCBO = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.AwardCbo = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.ViewBalanceBtn = New Infragistics.Win.Misc.UltraButton()
        Me.AwardLbl = New Infragistics.Win.Misc.UltraLabel()
        Me.LineItemData = New DrateRex.BL.CymeNia.ADMS.Claims.RIAALineItemMaintenanceData()
        Me.AwardsData = New DrateRex.BL.CymeNia.ADMS.Claims.RIAAAwardsData()
        Me.AwardPG = New System.Windows.Forms.PropertyGrid()
        Me.LineItemsGrd = New Infragistics.Win.UltraWinGrid.UltraGrid()
        CType(Me.EAPProgramCBO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AwardCbo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineItemData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AwardsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineItemsGrd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EAPProgramCBO
        '
        Appearance3.FontData.SizeInPoints = 10.0!
        Appearance3.ForeColorDisabled = System.Drawing.Color.Black
        Me.EAPProgramCBO.Appearance = Appearance3
        Me.EAPProgramCBO.DropDownListWidth = -1
        Me.EAPProgramCBO.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.EAPProgramCBO.Location = New System.Drawing.Point(442, 7)
        Me.EAPProgramCBO.Name = "EAPProgramCBO"
        Me.EAPProgramCBO.Size = New System.Drawing.Size(44, 24)
        Me.EAPProgramCBO.TabIndex = 120
        Me.EAPProgramCBO.Visible = False
        '
        'AwardCbo
        '
        Appearance1.FontData.SizeInPoints = 10.0!
        Appearance1.ForeColorDisabled = System.Drawing.Color.Black
        Me.AwardCbo.Appearance = Appearance1
        Me.AwardCbo.DropDownListWidth = -1
        Me.AwardCbo.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.AwardCbo.Location = New System.Drawing.Point(57, 7)
        Me.AwardCbo.Name = "AwardCbo"
        Me.AwardCbo.Size = New System.Drawing.Size(162, 24)
        Me.AwardCbo.TabIndex = 0
        '
        'ViewBalanceBtn
        '
        Me.ViewBalanceBtn.Location = New System.Drawing.Point(225, 7)
        Me.ViewBalanceBtn.Name = "ViewBalanceBtn"
        Me.ViewBalanceBtn.Size = New System.Drawing.Size(100, 24)
        Me.ViewBalanceBtn.TabIndex = 1
        Me.ViewBalanceBtn.Text = "View Balance"
        '
        'AwardLbl
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.AwardLbl.Appearance = Appearance4
        Me.AwardLbl.AutoSize = True
        Me.AwardLbl.Location = New System.Drawing.Point(12, 12)
        Me.AwardLbl.Name = "AwardLbl"
        Me.AwardLbl.Size = New System.Drawing.Size(39, 14)
        Me.AwardLbl.TabIndex = 41
        Me.AwardLbl.Text = "Award:"
        '
        'LineItemData
        '
        Me.LineItemData.DataSetName = "RIAALineItemMaintenanceData"
        Me.LineItemData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AwardsData
        '
        Me.AwardsData.DataSetName = "RIAAAwardsData"
        Me.AwardsData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AwardPG
        '
        Me.AwardPG.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AwardPG.HelpVisible = False
        Me.AwardPG.Location = New System.Drawing.Point(57, 38)
        Me.AwardPG.Name = "AwardPG"
        Me.AwardPG.Size = New System.Drawing.Size(268, 221)
        Me.AwardPG.TabIndex = 43
        Me.AwardPG.ToolbarVisible = False
        '
        'LineItemsGrd
        '
        Me.LineItemsGrd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineItemsGrd.DataMember = "LineItems"
        Me.LineItemsGrd.DataSource = Me.AwardsData
        UltraGridColumn1.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn2.EditorControl = Me.EAPProgramCBO
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn3.Header.Caption = "Line Item Group"
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn4.Header.Caption = "Line Item Type"
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[True]
        UltraGridColumn6.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn6.FilterClearButtonVisible = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridColumn6.Format = "c"
        UltraGridColumn6.Header.Caption = "Budget Amount"
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Currency
        UltraGridColumn7.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[True]
        UltraGridColumn7.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn7.Format = "c"
        UltraGridColumn7.Header.Caption = "Total Submitted Claims"
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Currency
        UltraGridColumn8.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[True]
        UltraGridColumn8.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn8.Format = "c"
        UltraGridColumn8.Header.Caption = "Total Paid Claims"
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn8.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Currency
        UltraGridColumn9.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[True]
        UltraGridColumn9.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn9.Format = "c"
        UltraGridColumn9.Header.Caption = "Balance To Claim"
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn9.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Currency
        UltraGridColumn10.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[True]
        UltraGridColumn10.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn10.Format = "c"
        UltraGridColumn10.Header.Caption = "Total Return Of Funds Claimed"
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn10.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Currency
        UltraGridColumn11.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[True]
        UltraGridColumn11.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn11.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn11.DataType = GetType(Decimal)
        UltraGridColumn11.Format = "c"
        UltraGridColumn11.Header.Caption = "Obligated Funds"
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn11.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Currency
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11})
        UltraGridBand1.GroupHeadersVisible = False
        UltraGridBand1.Indentation = 0
        UltraGridBand1.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.RowLayoutLabelPosition = Infragistics.Win.UltraWinGrid.LabelPosition.None
        Me.LineItemsGrd.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.LineItemsGrd.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.LineItemsGrd.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.LineItemsGrd.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
        Me.LineItemsGrd.DisplayLayout.Override.SummaryFooterCaptionVisible = Infragistics.Win.DefaultableBoolean.[True]
        ValueList2.Key = "ProgramYears"
        Me.LineItemsGrd.DisplayLayout.ValueLists.AddRange(New Infragistics.Win.ValueList() {ValueList2})
        Me.LineItemsGrd.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.LineItemsGrd.Location = New System.Drawing.Point(331, 38)
        Me.LineItemsGrd.Name = "LineItemsGrd"
        Me.LineItemsGrd.Size = New System.Drawing.Size(772, 221)
        Me.LineItemsGrd.TabIndex = 2
        '
        'AwardBalancesFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1115, 272)
        Me.Controls.Add(Me.EAPProgramCBO)
        Me.Controls.Add(Me.LineItemsGrd)
        Me.Controls.Add(Me.AwardPG)
        Me.Controls.Add(Me.AwardLbl)
        Me.Controls.Add(Me.ViewBalanceBtn)
        Me.Controls.Add(Me.AwardCbo)
        Me.Name = "AwardBalancesFrm"
        Me.Text = "Award Balances"
        Me.Controls.SetChildIndex(Me.AwardCbo, 0)
        Me.Controls.SetChildIndex(Me.ViewBalanceBtn, 0)
        Me.Controls.SetChildIndex(Me.AwardLbl, 0)
        Me.Controls.SetChildIndex(Me.AwardPG, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.LineItemsGrd, 0)
        Me.Controls.SetChildIndex(Me.EAPProgramCBO, 0)
        CType(Me.EAPProgramCBO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AwardCbo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineItemData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AwardsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LineItemsGrd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AwardCbo As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents ViewBalanceBtn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents AwardLbl As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents AwardsData As DrateRex.BL.CymeNia.ADMS.Claims.RIAAAwardsData
    Friend WithEvents AwardPG As System.Windows.Forms.PropertyGrid
    Friend WithEvents LineItemData As DrateRex.BL.CymeNia.ADMS.Claims.RIAALineItemMaintenanceData
    Friend WithEvents LineItemsGrd As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents EAPProgramCBO As Infragistics.Win.UltraWinEditors.UltraComboEditor

End Class
