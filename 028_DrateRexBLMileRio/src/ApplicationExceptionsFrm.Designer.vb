<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ApplicationExceptionsFrm
    Inherits System.Windows.Forms.Form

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
    Friend WithEvents grdExceptions As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ApplicationNumberTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ReasonTxt As System.Windows.Forms.TextBox
    Friend WithEvents AddBtn As System.Windows.Forms.Button
    Friend WithEvents cboAgency As Infragistics.Win.UltraWinGrid.UltraCombo

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EAPApplicationExceptionKey", 0)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ApplicationKey", 1)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ExceptionCode", 2)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ExceptionReason", 3)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UserFullName", 4)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AgencyKey", 5)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CreatedDate", 6)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UserKey", 7)
        Appearance1 = New Infragistics.Win.Appearance
        resources = New System.ComponentModel.ComponentResourceManager(GetType(ApplicationExceptionsFrm))
        Me.grdExceptions = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ApplicationNumberTxt = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ReasonTxt = New System.Windows.Forms.TextBox
        Me.AddBtn = New System.Windows.Forms.Button
        Me.cboAgency = New Infragistics.Win.UltraWinGrid.UltraCombo
        CType(Me.grdExceptions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.cboAgency, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdExceptions
        '
        Me.grdExceptions.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdExceptions.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.grdExceptions.DisplayLayout.AddNewBox.Prompt = "Add New..."
        Me.grdExceptions.DisplayLayout.AddNewBox.Style = Infragistics.Win.UltraWinGrid.AddNewBoxStyle.Compact
        Me.grdExceptions.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand1.AddButtonCaption = "Location"
        UltraGridBand1.CardSettings.CaptionField = "LocationDesc"
        UltraGridBand1.CardSettings.ShowCaption = False
        UltraGridColumn8.Header.VisiblePosition = 0
        UltraGridColumn8.Hidden = True
        UltraGridColumn8.Width = 170
        UltraGridColumn1.Header.VisiblePosition = 1
        UltraGridColumn1.Width = 146
        UltraGridColumn2.Header.Caption = "Exception Code"
        UltraGridColumn2.Header.VisiblePosition = 2
        UltraGridColumn2.Width = 133
        UltraGridColumn3.Header.Caption = "Exception Reason"
        UltraGridColumn3.Header.VisiblePosition = 3
        UltraGridColumn3.Width = 141
        UltraGridColumn4.Header.Caption = "User"
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.Width = 92
        UltraGridColumn5.EditorControl = Me.cboAgency
        UltraGridColumn5.Header.Caption = "Agency"
        UltraGridColumn5.Header.VisiblePosition = 5
        UltraGridColumn5.Width = 92
        UltraGridColumn6.DataType = GetType(Date)
        UltraGridColumn6.Header.Caption = "Created Date"
        UltraGridColumn6.Header.VisiblePosition = 6
        UltraGridColumn6.Width = 100
        UltraGridColumn7.Header.VisiblePosition = 7
        UltraGridColumn7.Hidden = True
        UltraGridColumn7.Width = 94
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn8, UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7})
        Me.grdExceptions.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.grdExceptions.DisplayLayout.GroupByBox.Prompt = "Drag a column header here to group by that column."
        Me.grdExceptions.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Me.grdExceptions.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.grdExceptions.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdExceptions.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdExceptions.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.grdExceptions.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.grdExceptions.DisplayLayout.Override.NullText = ""
        Me.grdExceptions.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.grdExceptions.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdExceptions.Location = New System.Drawing.Point(12, 12)
        Me.grdExceptions.Name = "grdExceptions"
        Me.grdExceptions.Size = New System.Drawing.Size(725, 144)
        Me.grdExceptions.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ApplicationNumberTxt)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ReasonTxt)
        Me.GroupBox1.Controls.Add(Me.AddBtn)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 162)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(725, 42)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "New Exception"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(204, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Application"
        '
        'ApplicationNumberTxt
        '
        Me.ApplicationNumberTxt.Location = New System.Drawing.Point(269, 15)
        Me.ApplicationNumberTxt.Name = "ApplicationNumberTxt"
        Me.ApplicationNumberTxt.Size = New System.Drawing.Size(118, 20)
        Me.ApplicationNumberTxt.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(30, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Reason"
        '
        'ReasonTxt
        '
        Me.ReasonTxt.Location = New System.Drawing.Point(80, 15)
        Me.ReasonTxt.Name = "ReasonTxt"
        Me.ReasonTxt.Size = New System.Drawing.Size(118, 20)
        Me.ReasonTxt.TabIndex = 1
        '
        'AddBtn
        '
        Me.AddBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AddBtn.Enabled = False
        Me.AddBtn.Location = New System.Drawing.Point(644, 13)
        Me.AddBtn.Name = "AddBtn"
        Me.AddBtn.Size = New System.Drawing.Size(75, 23)
        Me.AddBtn.TabIndex = 0
        Me.AddBtn.Text = "Add"
        Me.AddBtn.UseVisualStyleBackColor = True
        '
        'cboAgency
        '
        Appearance1.ForeColorDisabled = System.Drawing.Color.Black
        Me.cboAgency.Appearance = Appearance1
        Me.cboAgency.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboAgency.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cboAgency.Location = New System.Drawing.Point(12, 210)
        Me.cboAgency.Name = "cboAgency"
        Me.cboAgency.Size = New System.Drawing.Size(42, 22)
        Me.cboAgency.TabIndex = 100
        Me.cboAgency.Visible = False
        '
        'ApplicationExceptionsFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(749, 235)
        Me.Controls.Add(Me.cboAgency)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grdExceptions)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ApplicationExceptionsFrm"
        Me.Text = "Application Exceptions"
        CType(Me.grdExceptions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.cboAgency, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
