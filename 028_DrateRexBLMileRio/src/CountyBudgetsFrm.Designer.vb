Partial Class CountyBudgetsFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase
    

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdOK As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lbFundPrograms As System.Windows.Forms.ListBox
    Friend WithEvents lbEffectiveYear As System.Windows.Forms.ListBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ugdCountiesServedBudgets As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents umeNonTANFBudget As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents umeTANFBudget As Infragistics.Win.UltraWinEditors.UltraNumericEditor

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridLayout1 As Infragistics.Win.UltraWinGrid.UltraGridLayout = New Infragistics.Win.UltraWinGrid.UltraGridLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CountyBudgetsFrm))
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ugdCountiesServedBudgets = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.cmdCancel = New Infragistics.Win.Misc.UltraButton()
        Me.cmdOK = New Infragistics.Win.Misc.UltraButton()
        Me.lbFundPrograms = New System.Windows.Forms.ListBox()
        Me.lbEffectiveYear = New System.Windows.Forms.ListBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.umeNonTANFBudget = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.umeTANFBudget = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        CType(Me.ugdCountiesServedBudgets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.umeNonTANFBudget, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.umeTANFBudget, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(184, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 16)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "Program Year"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(640, 33)
        Me.Label1.TabIndex = 85
        Me.Label1.Text = "Select the funding source and effective year, then fill in the percentage of the budget you would like to go to each county.  The total should add up to 100%."
        '
        'ugdCountiesServedBudgets
        '
        Me.ugdCountiesServedBudgets.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ugdCountiesServedBudgets.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand1.AddButtonCaption = "Band 0"
        UltraGridBand1.GroupHeadersVisible = False
        UltraGridBand1.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Me.ugdCountiesServedBudgets.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ugdCountiesServedBudgets.Layouts.Add(UltraGridLayout1)
        Me.ugdCountiesServedBudgets.Location = New System.Drawing.Point(288, 40)
        Me.ugdCountiesServedBudgets.Name = "ugdCountiesServedBudgets"
        Me.ugdCountiesServedBudgets.Size = New System.Drawing.Size(432, 200)
        Me.ugdCountiesServedBudgets.TabIndex = 87
        Me.ugdCountiesServedBudgets.Text = "Counties Served / Budget Percentage"
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(648, 248)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 89
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.Visible = False
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(568, 248)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 23)
        Me.cmdOK.TabIndex = 88
        Me.cmdOK.Text = "OK"
        '
        'lbFundPrograms
        '
        Me.lbFundPrograms.Location = New System.Drawing.Point(16, 40)
        Me.lbFundPrograms.Name = "lbFundPrograms"
        Me.lbFundPrograms.Size = New System.Drawing.Size(160, 225)
        Me.lbFundPrograms.TabIndex = 90
        '
        'lbEffectiveYear
        '
        Me.lbEffectiveYear.Location = New System.Drawing.Point(184, 56)
        Me.lbEffectiveYear.Name = "lbEffectiveYear"
        Me.lbEffectiveYear.Size = New System.Drawing.Size(88, 95)
        Me.lbEffectiveYear.TabIndex = 96
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(184, 152)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 16)
        Me.Label8.TabIndex = 97
        Me.Label8.Text = "TANF Budget"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(184, 192)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 16)
        Me.Label9.TabIndex = 98
        Me.Label9.Text = "Non-TANF Budget"
        '
        'umeNonTANFBudget
        '
        Me.umeNonTANFBudget.FormatString = "$###,###,##0.00"
        Me.umeNonTANFBudget.Location = New System.Drawing.Point(184, 208)
        Me.umeNonTANFBudget.Name = "umeNonTANFBudget"
        Me.umeNonTANFBudget.PromptChar = " "c
        Me.umeNonTANFBudget.ReadOnly = True
        Me.umeNonTANFBudget.Size = New System.Drawing.Size(88, 21)
        Me.umeNonTANFBudget.TabIndex = 101
        '
        'umeTANFBudget
        '
        Me.umeTANFBudget.FormatString = "$###,###,##0.00"
        Me.umeTANFBudget.Location = New System.Drawing.Point(184, 168)
        Me.umeTANFBudget.Name = "umeTANFBudget"
        Me.umeTANFBudget.PromptChar = " "c
        Me.umeTANFBudget.ReadOnly = True
        Me.umeTANFBudget.Size = New System.Drawing.Size(88, 21)
        Me.umeTANFBudget.TabIndex = 102
        '
        'CountyBudgetsFrm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(728, 278)
        Me.Controls.Add(Me.umeTANFBudget)
        Me.Controls.Add(Me.umeNonTANFBudget)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lbEffectiveYear)
        Me.Controls.Add(Me.lbFundPrograms)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.ugdCountiesServedBudgets)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "CountyBudgetsFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "County Budget Breakdown"
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.ugdCountiesServedBudgets, 0)
        Me.Controls.SetChildIndex(Me.cmdOK, 0)
        Me.Controls.SetChildIndex(Me.cmdCancel, 0)
        Me.Controls.SetChildIndex(Me.lbFundPrograms, 0)
        Me.Controls.SetChildIndex(Me.lbEffectiveYear, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.umeNonTANFBudget, 0)
        Me.Controls.SetChildIndex(Me.umeTANFBudget, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        CType(Me.ugdCountiesServedBudgets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.umeNonTANFBudget, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.umeTANFBudget, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
