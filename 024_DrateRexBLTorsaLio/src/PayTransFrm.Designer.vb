Imports System.ComponentModel

Partial Class PayTransFrm
#Region "Windows Form Designer generated code "
    <DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PayTransFrm))
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Transmittalnmbr", 0, Nothing, 30411922, 0, 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BatchNmbr", 1, Nothing, 30411922, 1, 0)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("VendorName", 2, Nothing, 30411922, 2, 0)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("dteTransmittal", 3, Nothing, 30411922, 3, 0)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TotalClaimAmount", 4, Nothing, 30411922, 5, 0)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MyButton", 5, Nothing, 30411922, 6, 0)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("dteFiscal", 6, Nothing, 30411922, 4, 0)
        Dim UltraGridGroup1 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("Main", 30411922)
        Me.Label2 = New System.Windows.Forms.Label
        Me.cboPayDate = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.oDisplayGrid = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.btnClose = New Infragistics.Win.Misc.UltraButton
        CType(Me.cboPayDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oDisplayGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkIsDirty
        '
        Me.chkIsDirty.Name = "chkIsDirty"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(520, 32)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "Select Transmittals you would like to Mark Paid for the selected payment date:"
        '
        'cboPayDate
        '
        DateButton1.Caption = "Today"
        Me.cboPayDate.DateButtons.Add(DateButton1)
        Me.cboPayDate.Location = New System.Drawing.Point(528, 8)
        Me.cboPayDate.Name = "cboPayDate"
        Me.cboPayDate.NonAutoSizeHeight = 23
        Me.cboPayDate.Size = New System.Drawing.Size(120, 21)
        Me.cboPayDate.TabIndex = 30
        Me.cboPayDate.Value = resources.GetObject("cboPayDate.Value")
        '
        'oDisplayGrid
        '
        Me.oDisplayGrid.DisplayLayout.AddNewBox.Prompt = "Add ..."
        Me.oDisplayGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.Width = 187
        UltraGridColumn2.Width = 8
        UltraGridColumn3.Width = 8
        UltraGridColumn4.Width = 10
        UltraGridColumn5.Width = 68
        UltraGridColumn6.Width = 298
        UltraGridColumn7.Width = 40
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7})
        UltraGridGroup1.Header.Caption = ""
        UltraGridGroup1.Key = "Main"
        UltraGridBand1.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup1})
        Me.oDisplayGrid.DisplayLayout.BandsSerializer.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridBand() {UltraGridBand1})
        Me.oDisplayGrid.DisplayLayout.GroupByBox.Prompt = "Drag a column header here to group by that column."
        Me.oDisplayGrid.DisplayLayout.Override.NullText = ""
        Me.oDisplayGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.oDisplayGrid.Location = New System.Drawing.Point(8, 32)
        Me.oDisplayGrid.Name = "oDisplayGrid"
        Me.oDisplayGrid.Size = New System.Drawing.Size(640, 248)
        Me.oDisplayGrid.TabIndex = 83
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(560, 288)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 24)
        Me.btnClose.TabIndex = 84
        Me.btnClose.Text = "&Close"
        '
        'PayTransFrm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(656, 318)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.oDisplayGrid)
        Me.Controls.Add(Me.cboPayDate)
        Me.Controls.Add(Me.Label2)
        Me.HelpKeyword = "Marking A Transmittal as Paid.htm"
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "PayTransFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transmittal Payments"
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.cboPayDate, 0)
        Me.Controls.SetChildIndex(Me.oDisplayGrid, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        CType(Me.cboPayDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oDisplayGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As IContainer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents oDisplayGrid As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnClose As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cboPayDate As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
#End Region
End Class
