<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IncomeTypes
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents cmdSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents grdIncomeCodes As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents txtIncomeOtherDesc As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IncomeName", 0, Nothing, 107659282, 1, 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IncomeTypeDesc", 1, Nothing, 107659282, 2, 0)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IsSelected", 2, Nothing, 107659282, 0, 0)
        Dim UltraGridGroup1 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("NewGroup0", 107659282)
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.cmdSave = New Infragistics.Win.Misc.UltraButton()
        Me.grdIncomeCodes = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.txtIncomeOtherDesc = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Panel1 = New System.Windows.Forms.Panel()
        CType(Me.grdIncomeCodes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIncomeOtherDesc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(384, 328)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(80, 24)
        Me.cmdSave.TabIndex = 111
        Me.cmdSave.Text = "OK"
        '
        'grdIncomeCodes
        '
        Me.grdIncomeCodes.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand1.ColHeadersVisible = False
        UltraGridColumn1.ProportionalResize = True
        UltraGridColumn1.Width = 30
        UltraGridColumn2.ProportionalResize = True
        UltraGridColumn2.Width = 375
        UltraGridColumn3.ProportionalResize = True
        UltraGridColumn3.Width = 30
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3})
        UltraGridGroup1.Header.Caption = "Check All That Apply"
        UltraGridGroup1.Key = "NewGroup0"
        UltraGridBand1.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup1})
        UltraGridBand1.Header.Caption = "Income Codes"
        UltraGridBand1.Indentation = 0
        Me.grdIncomeCodes.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.grdIncomeCodes.Location = New System.Drawing.Point(0, 0)
        Me.grdIncomeCodes.Name = "grdIncomeCodes"
        Me.grdIncomeCodes.Size = New System.Drawing.Size(456, 272)
        Me.grdIncomeCodes.TabIndex = 112
        Me.grdIncomeCodes.Text = "Income Codes"
        '
        'txtIncomeOtherDesc
        '
        Appearance1.TextHAlignAsString = "Left"
        Me.txtIncomeOtherDesc.Appearance = Appearance1
        Me.txtIncomeOtherDesc.Location = New System.Drawing.Point(8, 280)
        Me.txtIncomeOtherDesc.MaxLength = 80
        Me.txtIncomeOtherDesc.Name = "txtIncomeOtherDesc"
        Me.txtIncomeOtherDesc.Size = New System.Drawing.Size(440, 21)
        Me.txtIncomeOtherDesc.TabIndex = 113
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.grdIncomeCodes)
        Me.Panel1.Controls.Add(Me.txtIncomeOtherDesc)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(456, 312)
        Me.Panel1.TabIndex = 114
        '
        'IncomeTypes
        '
        Me.AcceptButton = Me.cmdSave
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(470, 356)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cmdSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "IncomeTypes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Income Codes"
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.cmdSave, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        CType(Me.grdIncomeCodes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncomeOtherDesc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
