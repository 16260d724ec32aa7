<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RestrictedApplicantsFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents lblFirstName As System.Windows.Forms.Label
    Friend WithEvents cmdAddNew As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdOK As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lbRestApps As System.Windows.Forms.ListBox
    Friend WithEvents umeSSN As System.Windows.Forms.TextBox
    Friend WithEvents _EVDELINFormBase_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _EVDELINFormBase_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _EVDELINFormBase_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _EVDELINFormBase_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents utmPopUps As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents Label1 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim uToolBar As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("uToolBar")
        Dim Popupmenutool4 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("mnuPopUps")
        Dim mnuPopUps As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("mnuPopUps")
        Dim AddRestricted As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AddRestricted")
        Dim RemoveRestricted As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("RemoveRestricted")
        Dim AddRestricted1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("AddRestricted")
        Dim RemoveRestricted1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("RemoveRestricted")
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(RestrictedApplicantsFrm))
        Me.lblFirstName = New System.Windows.Forms.Label
        Me.cmdAddNew = New Infragistics.Win.Misc.UltraButton
        Me.cmdCancel = New Infragistics.Win.Misc.UltraButton
        Me.cmdOK = New Infragistics.Win.Misc.UltraButton
        Me.lbRestApps = New System.Windows.Forms.ListBox
        Me.umeSSN = New System.Windows.Forms.TextBox
        Me.utmPopUps = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._EVDELINFormBase_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.utmPopUps, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkIsDirty
        '
        Me.chkIsDirty.Name = "chkIsDirty"
        '
        'lblFirstName
        '
        Me.lblFirstName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstName.Location = New System.Drawing.Point(16, 8)
        Me.lblFirstName.Name = "lblFirstName"
        Me.lblFirstName.Size = New System.Drawing.Size(248, 32)
        Me.lblFirstName.TabIndex = 29
        Me.lblFirstName.Text = "Only users with certain rights can add or edit the applicants listed below. "
        '
        'cmdAddNew
        '
        Me.cmdAddNew.Location = New System.Drawing.Point(200, 184)
        Me.cmdAddNew.Name = "cmdAddNew"
        Me.cmdAddNew.TabIndex = 4
        Me.cmdAddNew.Text = "Add New"
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(96, 184)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.TabIndex = 3
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.Visible = False
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(16, 184)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.TabIndex = 2
        Me.cmdOK.Text = "OK"
        '
        'lbRestApps
        '
        Me.lbRestApps.Location = New System.Drawing.Point(16, 56)
        Me.lbRestApps.Name = "lbRestApps"
        Me.lbRestApps.Size = New System.Drawing.Size(136, 95)
        Me.lbRestApps.TabIndex = 30
        '
        'umeSSN
        '
        Me.umeSSN.Location = New System.Drawing.Point(176, 144)
        Me.umeSSN.MaxLength = 9
        Me.umeSSN.Name = "umeSSN"
        Me.umeSSN.Size = New System.Drawing.Size(88, 20)
        Me.umeSSN.TabIndex = 33
        Me.umeSSN.Text = ""
        '
        'utmPopUps
        '
        Me.utmPopUps.DockWithinContainer = Me
        Me.utmPopUps.ShowFullMenusDelay = 500
        uToolBar.DockedColumn = 0
        uToolBar.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Floating
        uToolBar.DockedRow = 0
        uToolBar.FloatingLocation = New System.Drawing.Point(658, 281)
        uToolBar.FloatingSize = New System.Drawing.Size(124, 20)
        uToolBar.ShowInToolbarList = False
        uToolBar.Text = "uToolBar"
        uToolBar.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {Popupmenutool4})
        Me.utmPopUps.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {uToolBar})
        mnuPopUps.SharedProps.Caption = "Restricted Applicants"
        mnuPopUps.SharedProps.Category = "RestrictedApplicants"
        AddRestricted.InstanceProps.Caption = "Add Restricted SSN"
        RemoveRestricted.InstanceProps.Caption = "Remove Restricted SSN"
        mnuPopUps.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {AddRestricted, RemoveRestricted})
        AddRestricted1.SharedProps.Caption = "Add Restricted SSN"
        AddRestricted1.SharedProps.Category = "RestrictedApplicants"
        AddRestricted1.SharedProps.Enabled = False
        AddRestricted1.SharedProps.Visible = False
        RemoveRestricted1.SharedProps.Caption = "Remove Restricted SSN"
        RemoveRestricted1.SharedProps.Category = "RestrictedApplicants"
        Me.utmPopUps.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {mnuPopUps, AddRestricted1, RemoveRestricted1})
        Me.utmPopUps.Visible = False
        '
        '_EVDELINFormBase_Toolbars_Dock_Area_Left
        '
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.BackColor = System.Drawing.SystemColors.Control
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 0)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.Name = "_EVDELINFormBase_Toolbars_Dock_Area_Left"
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 222)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.ToolbarsManager = Me.utmPopUps
        '
        '_EVDELINFormBase_Toolbars_Dock_Area_Right
        '
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.BackColor = System.Drawing.SystemColors.Control
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(280, 0)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.Name = "_EVDELINFormBase_Toolbars_Dock_Area_Right"
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 222)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.ToolbarsManager = Me.utmPopUps
        '
        '_EVDELINFormBase_Toolbars_Dock_Area_Top
        '
        Me._EVDELINFormBase_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._EVDELINFormBase_Toolbars_Dock_Area_Top.BackColor = System.Drawing.SystemColors.Control
        Me._EVDELINFormBase_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._EVDELINFormBase_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._EVDELINFormBase_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Top.Name = "_EVDELINFormBase_Toolbars_Dock_Area_Top"
        Me._EVDELINFormBase_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(280, 0)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Top.ToolbarsManager = Me.utmPopUps
        '
        '_EVDELINFormBase_Toolbars_Dock_Area_Bottom
        '
        Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.SystemColors.Control
        Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 222)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom.Name = "_EVDELINFormBase_Toolbars_Dock_Area_Bottom"
        Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(280, 0)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.utmPopUps
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(16, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 16)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "(right click to remove)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RestrictedApplicantsFrm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(280, 222)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.umeSSN)
        Me.Controls.Add(Me.lbRestApps)
        Me.Controls.Add(Me.cmdAddNew)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.lblFirstName)
        Me.Controls.Add(Me._EVDELINFormBase_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._EVDELINFormBase_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._EVDELINFormBase_Toolbars_Dock_Area_Top)
        Me.Controls.Add(Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom)
        Me.HelpKeyword = "Restricted Applicants.htm"
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "RestrictedApplicantsFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Restricted Applicants"
        Me.Controls.SetChildIndex(Me._EVDELINFormBase_Toolbars_Dock_Area_Bottom, 0)
        Me.Controls.SetChildIndex(Me._EVDELINFormBase_Toolbars_Dock_Area_Top, 0)
        Me.Controls.SetChildIndex(Me._EVDELINFormBase_Toolbars_Dock_Area_Right, 0)
        Me.Controls.SetChildIndex(Me._EVDELINFormBase_Toolbars_Dock_Area_Left, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.lblFirstName, 0)
        Me.Controls.SetChildIndex(Me.cmdOK, 0)
        Me.Controls.SetChildIndex(Me.cmdCancel, 0)
        Me.Controls.SetChildIndex(Me.cmdAddNew, 0)
        Me.Controls.SetChildIndex(Me.lbRestApps, 0)
        Me.Controls.SetChildIndex(Me.umeSSN, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        CType(Me.utmPopUps, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
