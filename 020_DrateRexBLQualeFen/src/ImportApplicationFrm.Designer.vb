<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImportApplicationFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cmdCance As System.Windows.Forms.Button
    Friend WithEvents ugdApplications As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents chkImportNotes As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label


    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DoImport", 0, Nothing, 1139071297, 0, 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HOHName", 1, Nothing, 1139071297, 1, 0)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HOHDOB", 2, Nothing, 1139071297, 2, 0)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HOHSSN", 3, Nothing, 1139071297, 3, 0)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("dteApplication", 4, Nothing, 1139071297, 4, 0)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FullAddress", 5, Nothing, 1139071297, 5, 0)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ApplicationKey", 6, Nothing, 1139071297, 6, 0)
        Dim UltraGridGroup1 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("NewGroup0", 1139071297)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cmdCance = New System.Windows.Forms.Button()
        Me.ugdApplications = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.chkImportNotes = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.ugdApplications, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(472, 256)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 26
        Me.Button1.Text = "Import"
        '
        'cmdCance
        '
        Me.cmdCance.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCance.Location = New System.Drawing.Point(560, 256)
        Me.cmdCance.Name = "cmdCance"
        Me.cmdCance.Size = New System.Drawing.Size(104, 23)
        Me.cmdCance.TabIndex = 27
        Me.cmdCance.Text = "Do Not Import"
        '
        'ugdApplications
        '
        Me.ugdApplications.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.DataType = GetType(Boolean)
        UltraGridColumn1.Header.Caption = "Import"
        UltraGridColumn1.Width = 36
        UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn2.Header.Caption = "HOH"
        UltraGridColumn2.Width = 140
        UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn3.Header.Caption = "DOB"
        UltraGridColumn3.Width = 96
        UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn4.CellDisplayStyle = Infragistics.Win.UltraWinGrid.CellDisplayStyle.FormattedText
        UltraGridColumn4.Format = "###-##-####"
        UltraGridColumn4.Header.Caption = "SSN"
        UltraGridColumn4.Width = 106
        UltraGridColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn5.Header.Caption = "App Date"
        UltraGridColumn5.Width = 89
        UltraGridColumn6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn6.Header.Caption = "Address"
        UltraGridColumn6.Width = 168
        UltraGridColumn7.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7})
        UltraGridBand1.GroupHeadersVisible = False
        UltraGridGroup1.Header.Caption = "Applications"
        UltraGridGroup1.Key = "NewGroup0"
        UltraGridBand1.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup1})
        Me.ugdApplications.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ugdApplications.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ugdApplications.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugdApplications.Location = New System.Drawing.Point(8, 32)
        Me.ugdApplications.Name = "ugdApplications"
        Me.ugdApplications.Size = New System.Drawing.Size(656, 216)
        Me.ugdApplications.TabIndex = 28
        '
        'chkImportNotes
        '
        Me.chkImportNotes.Location = New System.Drawing.Point(360, 256)
        Me.chkImportNotes.Name = "chkImportNotes"
        Me.chkImportNotes.Size = New System.Drawing.Size(104, 24)
        Me.chkImportNotes.TabIndex = 29
        Me.chkImportNotes.Text = " Import Notes"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(656, 16)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "The following applications were found that matched the SSN the you entered.  Sele" & _
            "ct an application if you wish to import."
        '
        'ImportApplicationFrm
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.cmdCance
        Me.ClientSize = New System.Drawing.Size(672, 285)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.chkImportNotes)
        Me.Controls.Add(Me.ugdApplications)
        Me.Controls.Add(Me.cmdCance)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "ImportApplicationFrm"
        Me.ShowInTaskbar = False
        Me.Text = "Import Application from Last Year"
        Me.Controls.SetChildIndex(Me.Button1, 0)
        Me.Controls.SetChildIndex(Me.cmdCance, 0)
        Me.Controls.SetChildIndex(Me.ugdApplications, 0)
        Me.Controls.SetChildIndex(Me.chkImportNotes, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        CType(Me.ugdApplications, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
