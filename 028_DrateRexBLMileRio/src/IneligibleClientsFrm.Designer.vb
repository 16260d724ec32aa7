<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IneligibleClientsFrm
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FirstName", 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LastName", 1)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DOB", 2)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SSN", 3, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AgencyName", 4)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ineligible", 5)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.ReasonTxt = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.SSNMtb = New System.Windows.Forms.MaskedTextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.DOBDtp = New System.Windows.Forms.DateTimePicker
        Me.Label4 = New System.Windows.Forms.Label
        Me.LastNameTxt = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.FirstNameTxt = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.chkIneligible = New System.Windows.Forms.CheckBox
        Me.RemoveClientBtn = New System.Windows.Forms.Button
        Me.NewUpdateClientBtn = New System.Windows.Forms.Button
        Me.FilterCbo = New System.Windows.Forms.ComboBox
        Me.ClientGrd = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.CancelBtn = New System.Windows.Forms.Button
        Me.SaveBtn = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.ClientGrd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.AutoSize = True
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.ReasonTxt)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.SSNMtb)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.DOBDtp)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.LastNameTxt)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.FirstNameTxt)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.chkIneligible)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 300)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(652, 113)
        Me.GroupBox1.TabIndex = 30
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Client Information"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(34, 59)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 13)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "*Ineligible:"
        '
        'ReasonTxt
        '
        Me.ReasonTxt.Enabled = False
        Me.ReasonTxt.Location = New System.Drawing.Point(216, 39)
        Me.ReasonTxt.Multiline = True
        Me.ReasonTxt.Name = "ReasonTxt"
        Me.ReasonTxt.Size = New System.Drawing.Size(421, 55)
        Me.ReasonTxt.TabIndex = 40
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(153, 63)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(47, 13)
        Me.Label7.TabIndex = 39
        Me.Label7.Text = "Reason:"
        '
        'SSNMtb
        '
        Me.SSNMtb.Enabled = False
        Me.SSNMtb.Location = New System.Drawing.Point(562, 13)
        Me.SSNMtb.Mask = "000-00-0000"
        Me.SSNMtb.Name = "SSNMtb"
        Me.SSNMtb.Size = New System.Drawing.Size(75, 20)
        Me.SSNMtb.TabIndex = 36
        Me.SSNMtb.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(524, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 13)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "SSN:"
        '
        'DOBDtp
        '
        Me.DOBDtp.Enabled = False
        Me.DOBDtp.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DOBDtp.Location = New System.Drawing.Point(425, 13)
        Me.DOBDtp.Name = "DOBDtp"
        Me.DOBDtp.Size = New System.Drawing.Size(93, 20)
        Me.DOBDtp.TabIndex = 34
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(386, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 13)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "DOB:"
        '
        'LastNameTxt
        '
        Me.LastNameTxt.Enabled = False
        Me.LastNameTxt.Location = New System.Drawing.Point(280, 13)
        Me.LastNameTxt.Name = "LastNameTxt"
        Me.LastNameTxt.Size = New System.Drawing.Size(100, 20)
        Me.LastNameTxt.TabIndex = 32
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(213, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "Last Name:"
        '
        'FirstNameTxt
        '
        Me.FirstNameTxt.Enabled = False
        Me.FirstNameTxt.Location = New System.Drawing.Point(100, 13)
        Me.FirstNameTxt.Name = "FirstNameTxt"
        Me.FirstNameTxt.Size = New System.Drawing.Size(100, 20)
        Me.FirstNameTxt.TabIndex = 30
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(34, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "First Name:"
        '
        'chkIneligible
        '
        Me.chkIneligible.Checked = True
        Me.chkIneligible.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkIneligible.Enabled = False
        Me.chkIneligible.Location = New System.Drawing.Point(100, 56)
        Me.chkIneligible.Name = "chkIneligible"
        Me.chkIneligible.Size = New System.Drawing.Size(21, 20)
        Me.chkIneligible.TabIndex = 40
        '
        'RemoveClientBtn
        '
        Me.RemoveClientBtn.AutoSize = True
        Me.RemoveClientBtn.Location = New System.Drawing.Point(433, 239)
        Me.RemoveClientBtn.Name = "RemoveClientBtn"
        Me.RemoveClientBtn.Size = New System.Drawing.Size(99, 23)
        Me.RemoveClientBtn.TabIndex = 42
        Me.RemoveClientBtn.Text = "Remove Client"
        Me.RemoveClientBtn.UseVisualStyleBackColor = True
        '
        'NewUpdateClientBtn
        '
        Me.NewUpdateClientBtn.Location = New System.Drawing.Point(535, 239)
        Me.NewUpdateClientBtn.Name = "NewUpdateClientBtn"
        Me.NewUpdateClientBtn.Size = New System.Drawing.Size(99, 23)
        Me.NewUpdateClientBtn.TabIndex = 41
        Me.NewUpdateClientBtn.Text = "New Client"
        Me.NewUpdateClientBtn.UseVisualStyleBackColor = True
        '
        'FilterCbo
        '
        Me.FilterCbo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FilterCbo.FormattingEnabled = True
        Me.FilterCbo.Location = New System.Drawing.Point(50, 12)
        Me.FilterCbo.Name = "FilterCbo"
        Me.FilterCbo.Size = New System.Drawing.Size(121, 21)
        Me.FilterCbo.TabIndex = 27
        '
        'ClientGrd
        '
        Me.ClientGrd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.ClientGrd.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.ClientGrd.DisplayLayout.AddNewBox.Prompt = "Add New..."
        Me.ClientGrd.DisplayLayout.AddNewBox.Style = Infragistics.Win.UltraWinGrid.AddNewBoxStyle.Compact
        Me.ClientGrd.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand2.AddButtonCaption = "Location"
        UltraGridBand2.CardSettings.CaptionField = "LocationDesc"
        UltraGridBand2.CardSettings.ShowCaption = False
        UltraGridColumn1.Header.Caption = "First Name"
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 76
        UltraGridColumn2.Header.Caption = "Last Name"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 129
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 98
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        UltraGridColumn4.MaskInput = "###-##-####"
        UltraGridColumn4.Width = 102
        UltraGridColumn5.Header.Caption = "Agency"
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Width = 110
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Width = 92
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6})
        Me.ClientGrd.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.ClientGrd.DisplayLayout.GroupByBox.Prompt = "Drag a column header here to group by that column."
        Me.ClientGrd.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Me.ClientGrd.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.ClientGrd.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.ClientGrd.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Me.ClientGrd.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ClientGrd.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.ClientGrd.DisplayLayout.Override.NullText = ""
        Me.ClientGrd.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.ClientGrd.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ClientGrd.Location = New System.Drawing.Point(12, 39)
        Me.ClientGrd.Name = "ClientGrd"
        Me.ClientGrd.Size = New System.Drawing.Size(628, 194)
        Me.ClientGrd.TabIndex = 26
        '
        'GroupBox2
        '
        Me.GroupBox2.AutoSize = True
        Me.GroupBox2.Controls.Add(Me.RemoveClientBtn)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.NewUpdateClientBtn)
        Me.GroupBox2.Controls.Add(Me.FilterCbo)
        Me.GroupBox2.Controls.Add(Me.ClientGrd)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(660, 281)
        Me.GroupBox2.TabIndex = 31
        Me.GroupBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 13)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Filter:"
        '
        'CancelBtn
        '
        Me.CancelBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CancelBtn.AutoSize = True
        Me.CancelBtn.Location = New System.Drawing.Point(441, 419)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(99, 23)
        Me.CancelBtn.TabIndex = 44
        Me.CancelBtn.Text = "Cancel"
        Me.CancelBtn.UseVisualStyleBackColor = True
        '
        'SaveBtn
        '
        Me.SaveBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SaveBtn.Location = New System.Drawing.Point(549, 419)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.Size = New System.Drawing.Size(99, 23)
        Me.SaveBtn.TabIndex = 43
        Me.SaveBtn.Text = "Save"
        Me.SaveBtn.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(42, 419)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(319, 13)
        Me.Label8.TabIndex = 45
        Me.Label8.Text = "*Indicates if the client is not marked ineligible an alert will be made."
        '
        'IneligibleClientsFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(660, 445)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.SaveBtn)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "IneligibleClientsFrm"
        Me.Text = "Ineligible Clients"
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.SaveBtn, 0)
        Me.Controls.SetChildIndex(Me.CancelBtn, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ClientGrd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RemoveClientBtn As System.Windows.Forms.Button
    Friend WithEvents NewUpdateClientBtn As System.Windows.Forms.Button
    Friend WithEvents ReasonTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents SSNMtb As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DOBDtp As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LastNameTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FirstNameTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FilterCbo As System.Windows.Forms.ComboBox
    Friend WithEvents ClientGrd As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CancelBtn As System.Windows.Forms.Button
    Friend WithEvents SaveBtn As System.Windows.Forms.Button
    Friend WithEvents chkIneligible As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
