<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatrixSetupFrm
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
    Friend WithEvents grdMatrix As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents cmdOK As Infragistics.Win.Misc.UltraButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Factors", -1, Nothing, 2130266, 0, 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PointValue", -1, Nothing, 2130266, 1, 0)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sequence", -1, Nothing, 2130266, 2, 0)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AmountPer", -1, Nothing, 2130266, 3, 0)
        Dim UltraGridGroup1 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("MatrixCategoryDesc", 2130266)
        Me.Label1 = New System.Windows.Forms.Label
        Me.grdMatrix = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.cmdOK = New Infragistics.Win.Misc.UltraButton
        CType(Me.grdMatrix, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkIsDirty
        '
        Me.chkIsDirty.Name = "chkIsDirty"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(504, 56)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "EAP benefits may be based on a matrix that awards a larger benefit to those with h" & _
            "igher needs and lower income.  The matrix information is maintained with this ut" & _
            "ility."
        '
        'grdMatrix
        '
        Me.grdMatrix.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Me.grdMatrix.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn1.HiddenWhenGroupBy = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn1.ProportionalResize = True
        UltraGridColumn1.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
        UltraGridColumn1.Width = 84
        UltraGridColumn2.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn2.Header.Caption = "Points Awarded"
        UltraGridColumn2.HiddenWhenGroupBy = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn2.ProportionalResize = True
        UltraGridColumn2.Width = 125
        UltraGridColumn3.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn3.Header.Caption = "Display Sequence"
        UltraGridColumn3.HiddenWhenGroupBy = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn3.ProportionalResize = True
        UltraGridColumn3.Width = 141
        UltraGridColumn4.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn4.Header.Caption = "Dollars Per Point"
        UltraGridColumn4.HiddenWhenGroupBy = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn4.ProportionalResize = True
        UltraGridColumn4.Width = 125
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4})
        UltraGridBand1.GroupHeadersVisible = False
        UltraGridGroup1.Header.Caption = ""
        UltraGridGroup1.Key = "MatrixCategoryDesc"
        UltraGridBand1.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup1})
        UltraGridBand1.RowLayoutLabelPosition = Infragistics.Win.UltraWinGrid.LabelPosition.Left
        UltraGridBand1.RowLayoutLabelStyle = Infragistics.Win.UltraWinGrid.RowLayoutLabelStyle.WithCellData
        Me.grdMatrix.DisplayLayout.BandsSerializer.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridBand() {UltraGridBand1})
        Me.grdMatrix.DisplayLayout.GroupByBox.Hidden = True
        Me.grdMatrix.DisplayLayout.GroupByBox.Prompt = "Drag Group Here"
        Me.grdMatrix.DisplayLayout.GroupByBox.Style = Infragistics.Win.UltraWinGrid.GroupByBoxStyle.Compact
        Me.grdMatrix.DisplayLayout.Key = "MatrixCategoryDesc"
        Me.grdMatrix.DisplayLayout.Override.NullText = ""
        Me.grdMatrix.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdMatrix.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.grdMatrix.Location = New System.Drawing.Point(24, 88)
        Me.grdMatrix.Name = "grdMatrix"
        Me.grdMatrix.Size = New System.Drawing.Size(496, 208)
        Me.grdMatrix.TabIndex = 87
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(24, 304)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.TabIndex = 89
        Me.cmdOK.Text = "OK"
        '
        'MatrixSetupFrm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.ClientSize = New System.Drawing.Size(552, 334)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.grdMatrix)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpKeyword = "Matrix.htm"
        Me.MaximizeBox = False
        Me.Name = "MatrixSetupFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Matrix Setup"
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.grdMatrix, 0)
        Me.Controls.SetChildIndex(Me.cmdOK, 0)
        CType(Me.grdMatrix, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
