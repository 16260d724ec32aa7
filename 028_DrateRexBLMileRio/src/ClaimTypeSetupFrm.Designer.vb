<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClaimTypeSetupFrm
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
    Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdOK As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lbFundPrograms As System.Windows.Forms.ListBox
    Friend WithEvents ugdClaimTypes As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents cmdAdd As Infragistics.Win.Misc.UltraButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IsSelected", 0, Nothing, 31043954, 0, 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodeName", 1, Nothing, 31043954, 1, 0)
        Dim UltraGridGroup1 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(31043954)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ClaimTypeSetupFrm))
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdCancel = New Infragistics.Win.Misc.UltraButton
        Me.cmdOK = New Infragistics.Win.Misc.UltraButton
        Me.lbFundPrograms = New System.Windows.Forms.ListBox
        Me.ugdClaimTypes = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.cmdAdd = New Infragistics.Win.Misc.UltraButton
        CType(Me.ugdClaimTypes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(328, 32)
        Me.Label1.TabIndex = 85
        Me.Label1.Text = "Select the Funding Source and then mark the valid claim types."
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(96, 392)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 87
        Me.cmdCancel.Text = "Cancel"
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(16, 392)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 23)
        Me.cmdOK.TabIndex = 86
        Me.cmdOK.Text = "OK"
        '
        'lbFundPrograms
        '
        Me.lbFundPrograms.Location = New System.Drawing.Point(16, 48)
        Me.lbFundPrograms.Name = "lbFundPrograms"
        Me.lbFundPrograms.Size = New System.Drawing.Size(160, 329)
        Me.lbFundPrograms.TabIndex = 90
        '
        'ugdClaimTypes
        '
        Me.ugdClaimTypes.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.Width = 22
        UltraGridColumn2.Width = 157
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2})
        UltraGridBand1.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup1})
        UltraGridBand1.Indentation = 0
        UltraGridBand1.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Me.ugdClaimTypes.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ugdClaimTypes.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Me.ugdClaimTypes.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.ugdClaimTypes.Location = New System.Drawing.Point(192, 48)
        Me.ugdClaimTypes.Name = "ugdClaimTypes"
        Me.ugdClaimTypes.Size = New System.Drawing.Size(200, 328)
        Me.ugdClaimTypes.TabIndex = 91
        '
        'cmdAdd
        '
        Me.cmdAdd.Location = New System.Drawing.Point(176, 392)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(75, 23)
        Me.cmdAdd.TabIndex = 92
        Me.cmdAdd.Text = "Add"
        '
        'ClaimTypeSetupFrm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(408, 430)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.ugdClaimTypes)
        Me.Controls.Add(Me.lbFundPrograms)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.Label1)
        Me.HelpKeyword = "Claim Types.htm"
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ClaimTypeSetupFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Claim Type Setup"
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.cmdOK, 0)
        Me.Controls.SetChildIndex(Me.cmdCancel, 0)
        Me.Controls.SetChildIndex(Me.lbFundPrograms, 0)
        Me.Controls.SetChildIndex(Me.ugdClaimTypes, 0)
        Me.Controls.SetChildIndex(Me.cmdAdd, 0)
        CType(Me.ugdClaimTypes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
