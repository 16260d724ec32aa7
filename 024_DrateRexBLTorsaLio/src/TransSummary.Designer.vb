<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TransSummary
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSelected As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnAll As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lvDisplay As System.Windows.Forms.ListView
    Friend WithEvents cboPaidDate As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents chkGenerateAttach As Infragistics.Win.UltraWinEditors.UltraCheckEditor

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("dtePaid", 0, Nothing, 30466579, 0, 0)
        Dim UltraGridGroup1 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(30466579)
        Me.chkGenerateAttach = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.btnSelected = New Infragistics.Win.Misc.UltraButton
        Me.btnAll = New Infragistics.Win.Misc.UltraButton
        Me.lvDisplay = New System.Windows.Forms.ListView
        Me.cboPaidDate = New Infragistics.Win.UltraWinGrid.UltraCombo
        CType(Me.cboPaidDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkIsDirty
        '
        Me.chkIsDirty.Name = "chkIsDirty"
        '
        'chkGenerateAttach
        '
        Me.chkGenerateAttach.Location = New System.Drawing.Point(8, 264)
        Me.chkGenerateAttach.Name = "chkGenerateAttach"
        Me.chkGenerateAttach.Size = New System.Drawing.Size(280, 20)
        Me.chkGenerateAttach.TabIndex = 28
        Me.chkGenerateAttach.Text = "Generate updated Transmittal Report attachments."
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 24)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Date Transmittal Marked Paid:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(208, 304)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 24)
        Me.btnCancel.TabIndex = 30
        Me.btnCancel.Text = "&Cancel"
        '
        'btnSelected
        '
        Me.btnSelected.Location = New System.Drawing.Point(8, 304)
        Me.btnSelected.Name = "btnSelected"
        Me.btnSelected.Size = New System.Drawing.Size(104, 24)
        Me.btnSelected.TabIndex = 31
        Me.btnSelected.Text = "Selected Vendor"
        '
        'btnAll
        '
        Me.btnAll.Location = New System.Drawing.Point(120, 304)
        Me.btnAll.Name = "btnAll"
        Me.btnAll.Size = New System.Drawing.Size(80, 24)
        Me.btnAll.TabIndex = 32
        Me.btnAll.Text = "&All Vendors"
        '
        'lvDisplay
        '
        Me.lvDisplay.FullRowSelect = True
        Me.lvDisplay.GridLines = True
        Me.lvDisplay.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvDisplay.Location = New System.Drawing.Point(8, 48)
        Me.lvDisplay.MultiSelect = False
        Me.lvDisplay.Name = "lvDisplay"
        Me.lvDisplay.Size = New System.Drawing.Size(280, 200)
        Me.lvDisplay.TabIndex = 33
        Me.lvDisplay.View = System.Windows.Forms.View.Details
        '
        'cboPaidDate
        '
        Me.cboPaidDate.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        UltraGridBand1.ColHeadersVisible = False
        UltraGridBand1.Columns.Add(UltraGridColumn1)
        UltraGridBand1.GroupHeadersVisible = False
        UltraGridBand1.Groups.Add(UltraGridGroup1)
        Me.cboPaidDate.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.cboPaidDate.DisplayMember = ""
        Me.cboPaidDate.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboPaidDate.Location = New System.Drawing.Point(168, 16)
        Me.cboPaidDate.Name = "cboPaidDate"
        Me.cboPaidDate.Size = New System.Drawing.Size(120, 21)
        Me.cboPaidDate.TabIndex = 34
        Me.cboPaidDate.ValueMember = "dtePaid"
        '
        'TransSummary
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(296, 334)
        Me.Controls.Add(Me.cboPaidDate)
        Me.Controls.Add(Me.lvDisplay)
        Me.Controls.Add(Me.btnAll)
        Me.Controls.Add(Me.btnSelected)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.chkGenerateAttach)
        Me.Controls.Add(Me.Label1)
        Me.HelpKeyword = "Printing Transmittals Summaries Batches.htm"
        Me.MaximizeBox = False
        Me.Name = "TransSummary"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transmittal Summary"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.chkGenerateAttach, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.btnSelected, 0)
        Me.Controls.SetChildIndex(Me.btnAll, 0)
        Me.Controls.SetChildIndex(Me.lvDisplay, 0)
        Me.Controls.SetChildIndex(Me.cboPaidDate, 0)
        CType(Me.cboPaidDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
