Partial Public Class FuelMatrixSetupFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdOK As Infragistics.Win.Misc.UltraButton
    Friend WithEvents grdFuelMatrix As Infragistics.Win.UltraWinGrid.UltraGrid
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Me.Label1 = New System.Windows.Forms.Label
        Me.grdFuelMatrix = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.cmdOK = New Infragistics.Win.Misc.UltraButton
        CType(Me.grdFuelMatrix, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(504, 56)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "EAP benefits may be based on a matrix that awards a larger benefit to those with " & _
            "higher needs and lower income.  The matrix information is maintained with this u" & _
            "tility."
        '
        'grdFuelMatrix
        '
        Me.grdFuelMatrix.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Me.grdFuelMatrix.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridBand1.GroupHeadersVisible = False
        UltraGridBand1.RowLayoutLabelPosition = Infragistics.Win.UltraWinGrid.LabelPosition.Left
        UltraGridBand1.RowLayoutLabelStyle = Infragistics.Win.UltraWinGrid.RowLayoutLabelStyle.WithCellData
        Me.grdFuelMatrix.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.grdFuelMatrix.DisplayLayout.GroupByBox.Hidden = True
        Me.grdFuelMatrix.DisplayLayout.GroupByBox.Prompt = "Drag Group Here"
        Me.grdFuelMatrix.DisplayLayout.GroupByBox.Style = Infragistics.Win.UltraWinGrid.GroupByBoxStyle.Compact
        Me.grdFuelMatrix.DisplayLayout.Key = "FuelDesc"
        Me.grdFuelMatrix.DisplayLayout.MaxColScrollRegions = 1
        Me.grdFuelMatrix.DisplayLayout.Override.NullText = ""
        Me.grdFuelMatrix.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdFuelMatrix.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.grdFuelMatrix.Location = New System.Drawing.Point(24, 88)
        Me.grdFuelMatrix.Name = "grdFuelMatrix"
        Me.grdFuelMatrix.Size = New System.Drawing.Size(496, 200)
        Me.grdFuelMatrix.TabIndex = 87
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(24, 304)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 23)
        Me.cmdOK.TabIndex = 89
        Me.cmdOK.Text = "OK"
        '
        'FuelMatrixSetupFrm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.ClientSize = New System.Drawing.Size(544, 334)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.grdFuelMatrix)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpKeyword = "Matrix.htm"
        Me.MaximizeBox = False
        Me.Name = "FuelMatrixSetupFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Matrix Setup"
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.grdFuelMatrix, 0)
        Me.Controls.SetChildIndex(Me.cmdOK, 0)
        CType(Me.grdFuelMatrix, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
