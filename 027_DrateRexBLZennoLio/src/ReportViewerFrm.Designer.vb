<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportViewerFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents oPDFExport As DataDynamics.ActiveReports.Export.Pdf.PdfExport
    Friend WithEvents oRTFExport As DataDynamics.ActiveReports.Export.Rtf.RtfExport
    Friend WithEvents oXLSExport As DataDynamics.ActiveReports.Export.Xls.XlsExport
    'Required for Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents oSaveDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents oViewer As DataDynamics.ActiveReports.Viewer.Viewer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim UltraToolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("ImportedMainMenuBar")
        Dim Save1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("mnuSave")
        Dim mnuSave1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("mnuSave")
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuPDF")
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuExcel")
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuRTF")
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuPDF")
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuExcel")
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuRTF")
        Me.oPDFExport = New DataDynamics.ActiveReports.Export.Pdf.PdfExport
        Me.oRTFExport = New DataDynamics.ActiveReports.Export.Rtf.RtfExport
        Me.oXLSExport = New DataDynamics.ActiveReports.Export.Xls.XlsExport
        Me.oSaveDialog = New System.Windows.Forms.SaveFileDialog
        Me.oViewer = New DataDynamics.ActiveReports.Viewer.Viewer
        Me.UltraToolbarsManager1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._EVDELINFormBase_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        CType(Me.UltraToolbarsManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'oPDFExport
        '
        Me.oPDFExport.ImageQuality = DataDynamics.ActiveReports.Export.Pdf.ImageQuality.Highest
        '
        'oRTFExport
        '
        Me.oRTFExport.EnableShapes = False
        '
        'oXLSExport
        '
        Me.oXLSExport.Tweak = 0
        '
        'oViewer
        '
        Me.oViewer.BackColor = System.Drawing.SystemColors.Control
        Me.oViewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.oViewer.Document = New DataDynamics.ActiveReports.Document.Document("ARNet Document")
        Me.oViewer.Location = New System.Drawing.Point(0, 21)
        Me.oViewer.Name = "oViewer"
        Me.oViewer.ReportViewer.CurrentPage = 0
        Me.oViewer.ReportViewer.MultiplePageCols = 3
        Me.oViewer.ReportViewer.MultiplePageRows = 2
        Me.oViewer.ReportViewer.ViewType = DataDynamics.ActiveReports.Viewer.ViewType.Normal
        Me.oViewer.Size = New System.Drawing.Size(728, 449)
        Me.oViewer.TabIndex = 26
        Me.oViewer.TableOfContents.Text = "Contents"
        Me.oViewer.TableOfContents.Width = 200
        Me.oViewer.TabTitleLength = 35
        Me.oViewer.Toolbar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'UltraToolbarsManager1
        '
        Me.UltraToolbarsManager1.DesignerFlags = 1
        Me.UltraToolbarsManager1.DockWithinContainer = Me
        Me.UltraToolbarsManager1.DockWithinContainerBaseType = GetType(DrateRex.BL.WelleFen.RIAAFormBase)
        Me.UltraToolbarsManager1.ShowFullMenusDelay = 500
        UltraToolbar1.DockedColumn = 0
        UltraToolbar1.DockedRow = 0
        UltraToolbar1.IsMainMenuBar = True
        UltraToolbar1.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {Save1})
        UltraToolbar1.Text = "ImportedMainMenuBar"
        Me.UltraToolbarsManager1.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar1})
        mnuSave1.SharedProps.Caption = "&Save"
        mnuSave1.SharedProps.Category = "Imported"
        mnuSave1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool1, ButtonTool2, ButtonTool3})
        ButtonTool4.SharedProps.Caption = "As Adobe &PDF"
        ButtonTool4.SharedProps.Category = "Imported"
        ButtonTool5.SharedProps.Caption = "As Microsoft &Excel"
        ButtonTool5.SharedProps.Category = "Imported"
        ButtonTool6.SharedProps.Caption = "As &Rich Text (RTF)"
        ButtonTool6.SharedProps.Category = "Imported"
        Me.UltraToolbarsManager1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {mnuSave1, ButtonTool4, ButtonTool5, ButtonTool6})
        '
        '_EVDELINFormBase_Toolbars_Dock_Area_Left
        '
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.BackColor = System.Drawing.SystemColors.Control
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 21)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.Name = "_EVDELINFormBase_Toolbars_Dock_Area_Left"
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 449)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.ToolbarsManager = Me.UltraToolbarsManager1
        '
        '_EVDELINFormBase_Toolbars_Dock_Area_Right
        '
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.BackColor = System.Drawing.SystemColors.Control
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(728, 21)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.Name = "_EVDELINFormBase_Toolbars_Dock_Area_Right"
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 449)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.ToolbarsManager = Me.UltraToolbarsManager1
        '
        '_EVDELINFormBase_Toolbars_Dock_Area_Top
        '
        Me._EVDELINFormBase_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._EVDELINFormBase_Toolbars_Dock_Area_Top.BackColor = System.Drawing.SystemColors.Control
        Me._EVDELINFormBase_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._EVDELINFormBase_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._EVDELINFormBase_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Top.Name = "_EVDELINFormBase_Toolbars_Dock_Area_Top"
        Me._EVDELINFormBase_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(728, 21)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Top.ToolbarsManager = Me.UltraToolbarsManager1
        '
        '_EVDELINFormBase_Toolbars_Dock_Area_Bottom
        '
        Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.SystemColors.Control
        Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 470)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom.Name = "_EVDELINFormBase_Toolbars_Dock_Area_Bottom"
        Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(728, 0)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.UltraToolbarsManager1
        '
        'ReportViewerFrm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(728, 470)
        Me.Controls.Add(Me.oViewer)
        Me.Controls.Add(Me._EVDELINFormBase_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._EVDELINFormBase_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._EVDELINFormBase_Toolbars_Dock_Area_Top)
        Me.Controls.Add(Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom)
        Me.HelpKeyword = "Overview to Previewing and Printing a form.htm"
        Me.Name = "ReportViewerFrm"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom, 0)
        Me.Controls.SetChildIndex(Me._EVDELINFormBase_Toolbars_Dock_Area_Top, 0)
        Me.Controls.SetChildIndex(Me._EVDELINFormBase_Toolbars_Dock_Area_Right, 0)
        Me.Controls.SetChildIndex(Me._EVDELINFormBase_Toolbars_Dock_Area_Left, 0)
        Me.Controls.SetChildIndex(Me.oViewer, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        CType(Me.UltraToolbarsManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UltraToolbarsManager1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents _EVDELINFormBase_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _EVDELINFormBase_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _EVDELINFormBase_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _EVDELINFormBase_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea

End Class
