Partial Class SendToFiscal
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents oDisplayType As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents oDisplayGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cboFiscalDate As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents grpDteRet As System.Windows.Forms.GroupBox
    Friend WithEvents cmdDteRet As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtDteRet As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents btnRetract As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdDteRetClear As Infragistics.Win.Misc.UltraButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Transmittalnmbr", 0, Nothing, 31362718, 0, 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BatchNmbr", 1, Nothing, 31362718, 1, 0)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VendorName", 2, Nothing, 31362718, 2, 0)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("dteTransmittal", 3, Nothing, 31362718, 3, 0)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TotalClaimAmount", 4, Nothing, 31362718, 4, 0)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MyButton", 5, Nothing, 31362718, 8, 0)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DateReturnedFromVendor", 6, Nothing, 31362718, 5, 0)
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ADMS_ClaimStepName", 7, Nothing, 31362718, 7, 0)
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ADMS_DrawKey", 8, Nothing, 31362718, 6, 0)
        Dim UltraGridGroup1 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("Main", 31362718)
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Me.oDisplayType = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.oDisplayGrid = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.cboFiscalDate = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.btnPrint = New Infragistics.Win.Misc.UltraButton
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.grpDteRet = New System.Windows.Forms.GroupBox
        Me.cmdDteRetClear = New Infragistics.Win.Misc.UltraButton
        Me.txtDteRet = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        Me.cmdDteRet = New Infragistics.Win.Misc.UltraButton
        Me.btnRetract = New Infragistics.Win.Misc.UltraButton
        CType(Me.oDisplayType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oDisplayGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFiscalDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDteRet.SuspendLayout()
        Me.SuspendLayout()
        '
        'oDisplayType
        '
        Me.oDisplayType.BorderStyle = Infragistics.Win.UIElementBorderStyle.Rounded1
        Me.oDisplayType.CheckedIndex = 0
        Me.oDisplayType.ItemOrigin = New System.Drawing.Point(10, 7)
        ValueListItem1.DataValue = False
        ValueListItem1.DisplayText = "Transmittals not sent to Fiscal"
        ValueListItem2.DataValue = True
        ValueListItem2.DisplayText = "Transmittals already sent to Fiscal"
        Me.oDisplayType.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.oDisplayType.ItemSpacingHorizontal = 7
        Me.oDisplayType.Location = New System.Drawing.Point(8, 8)
        Me.oDisplayType.Name = "oDisplayType"
        Me.oDisplayType.Size = New System.Drawing.Size(400, 32)
        Me.oDisplayType.TabIndex = 26
        Me.oDisplayType.Text = "Transmittals not sent to Fiscal"
        '
        'oDisplayGrid
        '
        Me.oDisplayGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.oDisplayGrid.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Me.oDisplayGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.Width = 153
        UltraGridColumn2.Width = 8
        UltraGridColumn3.Width = 8
        UltraGridColumn4.Width = 8
        UltraGridColumn5.Width = 35
        UltraGridColumn6.Width = 299
        UltraGridColumn7.Width = 30
        UltraGridColumn8.Header.Caption = "Step"
        UltraGridColumn8.Width = 41
        UltraGridColumn9.Header.Caption = "Draw Key"
        UltraGridColumn9.Width = 37
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9})
        UltraGridGroup1.Header.Caption = ""
        UltraGridGroup1.Key = "Main"
        UltraGridBand1.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup1})
        UltraGridBand1.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.oDisplayGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.oDisplayGrid.DisplayLayout.GroupByBox.Prompt = "Drag a column header here to group by that column."
        Me.oDisplayGrid.DisplayLayout.Override.NullText = ""
        Me.oDisplayGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.oDisplayGrid.Location = New System.Drawing.Point(8, 48)
        Me.oDisplayGrid.Name = "oDisplayGrid"
        Me.oDisplayGrid.Size = New System.Drawing.Size(640, 248)
        Me.oDisplayGrid.TabIndex = 27
        '
        'cboFiscalDate
        '
        Me.cboFiscalDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboFiscalDate.BackColor = System.Drawing.SystemColors.Window
        Me.cboFiscalDate.DateButtons.Add(DateButton1)
        Me.cboFiscalDate.Location = New System.Drawing.Point(8, 304)
        Me.cboFiscalDate.Name = "cboFiscalDate"
        Me.cboFiscalDate.NonAutoSizeHeight = 23
        Me.cboFiscalDate.Size = New System.Drawing.Size(104, 21)
        Me.cboFiscalDate.TabIndex = 28
        Me.cboFiscalDate.Value = ""
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(120, 304)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(152, 23)
        Me.btnPrint.TabIndex = 29
        Me.btnPrint.Text = "&Print Payment Summary"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(568, 304)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 30
        Me.btnCancel.Text = "&Close"
        '
        'grpDteRet
        '
        Me.grpDteRet.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpDteRet.Controls.Add(Me.cmdDteRetClear)
        Me.grpDteRet.Controls.Add(Me.txtDteRet)
        Me.grpDteRet.Controls.Add(Me.cmdDteRet)
        Me.grpDteRet.Location = New System.Drawing.Point(456, 0)
        Me.grpDteRet.Name = "grpDteRet"
        Me.grpDteRet.Size = New System.Drawing.Size(192, 48)
        Me.grpDteRet.TabIndex = 275
        Me.grpDteRet.TabStop = False
        Me.grpDteRet.Text = "Date returned from vendor"
        '
        'cmdDteRetClear
        '
        Me.cmdDteRetClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdDteRetClear.Location = New System.Drawing.Point(144, 16)
        Me.cmdDteRetClear.Name = "cmdDteRetClear"
        Me.cmdDteRetClear.Size = New System.Drawing.Size(41, 23)
        Me.cmdDteRetClear.TabIndex = 154
        Me.cmdDteRetClear.Text = "Clear"
        '
        'txtDteRet
        '
        Me.txtDteRet.DataMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw
        Me.txtDteRet.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Date
        Me.txtDteRet.Location = New System.Drawing.Point(15, 18)
        Me.txtDteRet.Name = "txtDteRet"
        Me.txtDteRet.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtDteRet.Size = New System.Drawing.Size(80, 20)
        Me.txtDteRet.TabIndex = 153
        '
        'cmdDteRet
        '
        Me.cmdDteRet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdDteRet.Location = New System.Drawing.Point(103, 16)
        Me.cmdDteRet.Name = "cmdDteRet"
        Me.cmdDteRet.Size = New System.Drawing.Size(41, 23)
        Me.cmdDteRet.TabIndex = 50
        Me.cmdDteRet.Text = "Set"
        '
        'btnRetract
        '
        Me.btnRetract.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRetract.Location = New System.Drawing.Point(488, 304)
        Me.btnRetract.Name = "btnRetract"
        Me.btnRetract.Size = New System.Drawing.Size(75, 23)
        Me.btnRetract.TabIndex = 276
        Me.btnRetract.Text = "&Retract"
        Me.btnRetract.Visible = False
        '
        'SendToFiscal
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(656, 333)
        Me.Controls.Add(Me.btnRetract)
        Me.Controls.Add(Me.grpDteRet)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.cboFiscalDate)
        Me.Controls.Add(Me.oDisplayGrid)
        Me.Controls.Add(Me.oDisplayType)
        Me.HelpKeyword = "Vendor Confirmation and Payment Summary.htm"
        Me.MaximizeBox = False
        Me.Name = "SendToFiscal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vendor Transmittal Confirmation & Payment Summary"
        Me.Controls.SetChildIndex(Me.oDisplayType, 0)
        Me.Controls.SetChildIndex(Me.oDisplayGrid, 0)
        Me.Controls.SetChildIndex(Me.cboFiscalDate, 0)
        Me.Controls.SetChildIndex(Me.btnPrint, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.grpDteRet, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.btnRetract, 0)
        CType(Me.oDisplayType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oDisplayGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFiscalDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDteRet.ResumeLayout(False)
        Me.grpDteRet.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
