Partial Public Class Applicationfrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()

        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab27 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab15 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab16 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab17 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab18 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab12 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab13 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab14 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab9 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab10 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab11 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab23 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab19 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab24 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab25 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Status", 0, Nothing, 38195322, 0, 0)
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RuleDesc", 1, Nothing, 38195322, 1, 0)
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Acknowledged", 2, Nothing, 38195322, 2, 0)
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MyButton", 3, Nothing, 38195322, 3, 0)
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UniqueKey", 4, Nothing, 38195322, 4, 0)
        Dim UltraGridGroup1 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195322)
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarGroup1 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup
        Dim UltraExplorerBarItem1 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem10 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem11 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem12 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem13 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem14 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem15 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem16 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem17 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem2 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem3 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem4 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarGroup2 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup
        Dim UltraExplorerBarItem27 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem28 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem29 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem30 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem31 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem32 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem33 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem34 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem35 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem36 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem37 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem38 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem39 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem40 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem41 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem42 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarGroup3 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup
        Dim UltraExplorerBarItem43 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem45 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem46 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem47 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem48 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraExplorerBarItem49 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem50 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem51 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem52 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem6 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem7 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem8 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem9 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem18 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem19 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem20 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarGroup4 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup
        Dim UltraExplorerBarItem21 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem22 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraExplorerBarItem23 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
        Dim UltraToolbar7 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("uToolBar")
        Dim PopupMenuTool1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("mnuProvider")
        Dim PopupMenuTool7 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("mnuProvider")
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuAddAProvider")
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuRemoveAProvider")
        Dim ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuAddAProvider")
        Dim ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuRemoveAProvider")
        '
        'UltraLabel39
        '
        Me.UltraLabel39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel39.Location = New System.Drawing.Point(330, 19)
        Me.UltraLabel39.Name = "UltraLabel39"
        Me.UltraLabel39.Size = New System.Drawing.Size(203, 24)
        Me.UltraLabel39.TabIndex = 276
        Me.UltraLabel39.Text = "Family Development"
        '
        'utcApp
        '
        Appearance50.BackColor = System.Drawing.SystemColors.Control
        Me.utcApp.ActiveTabAppearance = Appearance50
        Appearance90.BackColor = System.Drawing.SystemColors.Control
        Appearance90.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance90.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance90.BorderColor3DBase = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.utcApp.Appearance = Appearance90
        Me.utcApp.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcApp.Controls.Add(Me.tpcHoh)
        Me.utcApp.Controls.Add(Me.tpcMembers)
        Me.utcApp.Controls.Add(Me.tpcDwelling)
        Me.utcApp.Controls.Add(Me.tpcMatrix)
        Me.utcApp.Controls.Add(Me.tpcAppStatus)
        Me.utcApp.Controls.Add(Me.tpcEapClaims)
        Me.utcApp.Controls.Add(Me.tpcAdditionalInfo)
        Me.utcApp.Controls.Add(Me.tpcEnergyHousing)
        Me.utcApp.Controls.Add(Me.tpcEducation)
        Me.utcApp.Controls.Add(Me.tpcHealth)
        Me.utcApp.Controls.Add(Me.tpcSubstance)
        Me.utcApp.Controls.Add(Me.tpcWater)
        Me.utcApp.Controls.Add(Me.tpcTrash)
        Me.utcApp.Controls.Add(Me.tpcWheels)
        Me.utcApp.Controls.Add(Me.tpcIncome)
        Me.utcApp.Controls.Add(Me.tpcAppDet)
        Me.utcApp.Controls.Add(Me.tpcAudit)
        Me.utcApp.Controls.Add(Me.tpcAuditStatus)
        Me.utcApp.Controls.Add(Me.tpcIncomeCalculator)
        Me.utcApp.Controls.Add(Me.tpcUtilities)
        Me.utcApp.Controls.Add(Me.tcpFamilyDevelopment)
        Me.utcApp.Controls.Add(Me.tpcDocuments)
        Me.utcApp.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.utcApp.Location = New System.Drawing.Point(112, 54)
        Me.utcApp.Name = "utcApp"
        Me.utcApp.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcApp.Size = New System.Drawing.Size(855, 508)
        Me.utcApp.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.VisualStudio2005
        Me.utcApp.TabIndex = 8
        UltraTab1.TabPage = Me.tpcHoh
        UltraTab1.Tag = "tpcHoh"
        UltraTab1.Text = "EAP Application"
        UltraTab1.ToolTipText = "EAP HOH"
        UltraTab2.TabPage = Me.tpcMembers
        UltraTab2.Tag = "tpcMembers"
        UltraTab2.Text = "Members"
        UltraTab5.TabPage = Me.tpcIncomeCalculator
        UltraTab5.Tag = "tpcIncomeCalculator"
        UltraTab5.Text = "Income Calculator"
        UltraTab3.TabPage = Me.tpcDwelling
        UltraTab3.Text = "Dwelling"
        UltraTab27.TabPage = Me.tpcUtilities
        UltraTab27.Tag = "tpcUtilities"
        UltraTab27.Text = "Utilities"
        UltraTab15.TabPage = Me.tpcMatrix
        UltraTab15.Text = "Matrix"
        UltraTab16.TabPage = Me.tpcAppStatus
        UltraTab16.Text = "App Status"
        UltraTab17.TabPage = Me.tpcEapClaims
        UltraTab17.Text = "Claims"
        UltraTab18.TabPage = Me.tpcAdditionalInfo
        UltraTab18.Text = "Additional Information"
        UltraTab12.TabPage = Me.tpcEnergyHousing
        UltraTab12.Text = "Client Information"
        UltraTab6.TabPage = Me.tpcIncome
        UltraTab6.Text = "Income/Employment"
        UltraTab7.TabPage = Me.tpcEducation
        UltraTab7.Text = "Education"
        UltraTab13.TabPage = Me.tpcHealth
        UltraTab13.Text = "Health"
        UltraTab14.TabPage = Me.tpcSubstance
        UltraTab14.Text = "Substance"
        UltraTab8.TabPage = Me.tpcTrash
        UltraTab8.Text = "Water"
        UltraTab9.TabPage = Me.tpcWater
        UltraTab9.Text = "Trash"
        UltraTab10.TabPage = Me.tpcWheels
        UltraTab10.Text = "Wheels to Work"
        UltraTab11.TabPage = Me.tpcAppDet
        UltraTab11.Text = "Application Details"
        UltraTab23.TabPage = Me.tpcAudit
        UltraTab23.Tag = "tpcAudit"
        UltraTab23.Text = "Audit"
        UltraTab19.TabPage = Me.tpcAuditStatus
        UltraTab19.Tag = "tpcAuditStatus"
        UltraTab19.Text = "Status"
        UltraTab24.TabPage = Me.tcpFamilyDevelopment
        UltraTab24.Text = "Family Development"
        UltraTab25.TabPage = Me.tpcDocuments
        UltraTab25.Text = "Documents"
        Me.utcApp.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab5, UltraTab3, UltraTab27, UltraTab15, UltraTab16, UltraTab17, UltraTab18, UltraTab12, UltraTab6, UltraTab7, UltraTab13, UltraTab14, UltraTab8, UltraTab9, UltraTab10, UltraTab11, UltraTab23, UltraTab19, UltraTab24, UltraTab25})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(855, 508)
        '
        'lblHOHNameLabel
        '
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblHOHNameLabel.Appearance = Appearance24
        Me.lblHOHNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHOHNameLabel.Location = New System.Drawing.Point(120, 2)
        Me.lblHOHNameLabel.Name = "lblHOHNameLabel"
        Me.lblHOHNameLabel.Size = New System.Drawing.Size(80, 24)
        Me.lblHOHNameLabel.TabIndex = 0
        Me.lblHOHNameLabel.Text = "HOH Name:"
        '
        'lblHOHName
        '
        Appearance3.BorderColor = System.Drawing.SystemColors.GrayText
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblHOHName.Appearance = Appearance3
        Me.lblHOHName.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHOHName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHOHName.Location = New System.Drawing.Point(200, 2)
        Me.lblHOHName.Name = "lblHOHName"
        Me.lblHOHName.Size = New System.Drawing.Size(232, 24)
        Me.lblHOHName.TabIndex = 0
        Me.lblHOHName.WrapText = False
        '
        'lblAddressLabel
        '
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblAddressLabel.Appearance = Appearance51
        Me.lblAddressLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddressLabel.Location = New System.Drawing.Point(120, 28)
        Me.lblAddressLabel.Name = "lblAddressLabel"
        Me.lblAddressLabel.Size = New System.Drawing.Size(64, 24)
        Me.lblAddressLabel.TabIndex = 4
        Me.lblAddressLabel.Text = "Address:"
        '
        'lblAddress
        '
        Appearance73.BorderColor = System.Drawing.SystemColors.GrayText
        Appearance73.TextVAlignAsString = "Middle"
        Me.lblAddress.Appearance = Appearance73
        Me.lblAddress.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress.Location = New System.Drawing.Point(200, 28)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(232, 24)
        Me.lblAddress.TabIndex = 1
        Me.lblAddress.WrapText = False
        '
        'lblHohSsnLabel
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblHohSsnLabel.Appearance = Appearance2
        Me.lblHohSsnLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHohSsnLabel.Location = New System.Drawing.Point(442, 2)
        Me.lblHohSsnLabel.Name = "lblHohSsnLabel"
        Me.lblHohSsnLabel.Size = New System.Drawing.Size(80, 24)
        Me.lblHohSsnLabel.TabIndex = 2
        Me.lblHohSsnLabel.Text = "HOH SSN:"
        '
        'lblAppDateLabel
        '
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblAppDateLabel.Appearance = Appearance23
        Me.lblAppDateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAppDateLabel.Location = New System.Drawing.Point(442, 28)
        Me.lblAppDateLabel.Name = "lblAppDateLabel"
        Me.lblAppDateLabel.Size = New System.Drawing.Size(112, 24)
        Me.lblAppDateLabel.TabIndex = 6
        Me.lblAppDateLabel.Text = "Application Date:"
        '
        'lblHohSsn
        '
        Appearance91.BorderColor = System.Drawing.SystemColors.GrayText
        Appearance91.TextVAlignAsString = "Middle"
        Me.lblHohSsn.Appearance = Appearance91
        Me.lblHohSsn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHohSsn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHohSsn.Location = New System.Drawing.Point(554, 2)
        Me.lblHohSsn.Name = "lblHohSsn"
        Me.lblHohSsn.Size = New System.Drawing.Size(120, 24)
        Me.lblHohSsn.TabIndex = 2
        Me.lblHohSsn.WrapText = False
        '
        'lblAppDate
        '
        Appearance36.BorderColor = System.Drawing.SystemColors.GrayText
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblAppDate.Appearance = Appearance36
        Me.lblAppDate.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAppDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAppDate.Location = New System.Drawing.Point(554, 28)
        Me.lblAppDate.Name = "lblAppDate"
        Me.lblAppDate.Size = New System.Drawing.Size(120, 24)
        Me.lblAppDate.TabIndex = 4
        Me.lblAppDate.WrapText = False
        '
        'grdProblems
        '
        Me.grdProblems.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdProblems.Cursor = System.Windows.Forms.Cursors.Hand
        Me.grdProblems.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn37.Width = 85
        UltraGridColumn38.Width = 550
        UltraGridColumn39.Width = 35
        UltraGridColumn40.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Appearance58.TextHAlignAsString = "Center"
        UltraGridColumn40.CellAppearance = Appearance58
        UltraGridColumn40.DefaultCellValue = "Details"
        UltraGridColumn40.NullText = "Details"
        UltraGridColumn40.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn40.Width = 147
        UltraGridColumn41.Hidden = True
        UltraGridColumn41.Width = 8
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41})
        UltraGridBand1.ColHeadersVisible = False
        UltraGridBand1.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup1})
        UltraGridBand1.GroupHeadersVisible = False
        UltraGridBand1.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand1.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        UltraGridBand1.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        UltraGridBand1.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        UltraGridBand1.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Me.grdProblems.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.grdProblems.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.grdProblems.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.grdProblems.Location = New System.Drawing.Point(120, 568)
        Me.grdProblems.Name = "grdProblems"
        Me.grdProblems.Size = New System.Drawing.Size(855, 90)
        Me.grdProblems.TabIndex = 74
        '
        'uebNavigation
        '
        Me.uebNavigation.AcceptsFocus = Infragistics.Win.DefaultableBoolean.[True]
        Appearance26.TextHAlignAsString = "Left"
        Me.uebNavigation.Appearance = Appearance26
        UltraExplorerBarItem2.Checked = True
        UltraExplorerBarItem2.Key = "tpcHoh"
        UltraExplorerBarItem2.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem2.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem2.Tag = "tpcHoh"
        UltraExplorerBarItem2.Text = "HOH"
        UltraExplorerBarItem2.ToolTipText = "Head of Household"
        UltraExplorerBarItem3.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem3.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem3.Tag = "tpcMembers"
        UltraExplorerBarItem3.Text = "Members"
        UltraExplorerBarItem3.ToolTipText = "Household Members"
        UltraExplorerBarItem4.Tag = "tpcIncomeCalculator"
        UltraExplorerBarItem4.Text = "Income Calc."
        UltraExplorerBarItem4.ToolTipText = "Income Calculator"
        UltraExplorerBarItem10.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem10.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem10.Tag = "tpcDwelling"
        UltraExplorerBarItem10.Text = "Dwelling / HH"
        UltraExplorerBarItem10.ToolTipText = "Dwelling Information"
        UltraExplorerBarItem11.Key = "tpcUtilities"
        UltraExplorerBarItem11.Tag = "tpcUtilities"
        UltraExplorerBarItem11.Text = "Utilities"
        UltraExplorerBarItem11.ToolTipText = "Utility Information"
        UltraExplorerBarItem12.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem12.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem12.Tag = "tpcMatrix"
        UltraExplorerBarItem12.Text = "Matrix"
        UltraExplorerBarItem12.ToolTipText = "EAP Matrix Calculations"
        UltraExplorerBarItem13.Tag = "tpcAppStatus"
        UltraExplorerBarItem13.Text = "App Status"
        UltraExplorerBarItem13.ToolTipText = "Application Status"
        UltraExplorerBarItem14.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem14.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem14.Tag = "tpcEapClaims"
        UltraExplorerBarItem14.Text = "Claims"
        UltraExplorerBarItem14.ToolTipText = "EAP Claims"
        UltraExplorerBarItem15.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem15.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem15.Tag = "tpcAppDet"
        UltraExplorerBarItem15.Text = "App Details"
        UltraExplorerBarItem15.ToolTipText = "Application Details"
        UltraExplorerBarItem16.Tag = "tcpViewSSN"
        UltraExplorerBarItem16.Text = "View SSN"
        UltraExplorerBarItem16.ToolTipText = "View SSN"
        UltraExplorerBarItem17.Key = "tpcOptOutNotification"
        UltraExplorerBarItem17.Tag = "tpcOptOutNotification"
        UltraExplorerBarItem17.Text = "Unsubscribe Notifications"
        UltraExplorerBarItem17.ToolTipText = "Unsubscribe from email/SMS alerts"
        UltraExplorerBarItem1.Key = "tpcDocuments"
        UltraExplorerBarItem1.Tag = "tpcDocuments"
        UltraExplorerBarItem1.Text = "Documents"
        UltraExplorerBarItem1.ToolTipText = "Documents"
        UltraExplorerBarItem1.Visible = False
        UltraExplorerBarGroup1.Items.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem() {UltraExplorerBarItem2, UltraExplorerBarItem3, UltraExplorerBarItem4, UltraExplorerBarItem10, UltraExplorerBarItem11, UltraExplorerBarItem12, UltraExplorerBarItem13, UltraExplorerBarItem14, UltraExplorerBarItem15, UltraExplorerBarItem16, UltraExplorerBarItem17, UltraExplorerBarItem1})
        UltraExplorerBarGroup1.Key = "EnergyAssistance"
        UltraExplorerBarGroup1.Tag = "EAP"
        UltraExplorerBarGroup1.Text = "Energy Asst."
        UltraExplorerBarItem27.Checked = True
        UltraExplorerBarItem27.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem27.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem27.Tag = "tpcHoh"
        UltraExplorerBarItem27.Text = "HOH"
        UltraExplorerBarItem27.ToolTipText = "Head of Household"
        UltraExplorerBarItem28.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem28.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem28.Tag = "tpcMembers"
        UltraExplorerBarItem28.Text = "Members"
        UltraExplorerBarItem28.ToolTipText = "Application Members"
        UltraExplorerBarItem29.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem29.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem29.Tag = "tpcAdditionalInfo"
        UltraExplorerBarItem29.Text = "Additional Information"
        UltraExplorerBarItem30.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem30.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem30.Tag = "tpcEnergyHousing"
        UltraExplorerBarItem30.Text = "Energy/Housing"
        UltraExplorerBarItem31.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem31.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem31.Tag = "tpcIncome"
        UltraExplorerBarItem31.Text = "Income/Employment"
        UltraExplorerBarItem32.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem32.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem32.Tag = "tpcEducation"
        UltraExplorerBarItem32.Text = "Education"
        UltraExplorerBarItem33.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem33.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem33.Tag = "tpcHealth"
        UltraExplorerBarItem33.Text = "Health"
        UltraExplorerBarItem34.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem34.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem34.Tag = "tpcSubstance"
        UltraExplorerBarItem34.Text = "Substance"
        UltraExplorerBarItem35.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem35.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem35.Tag = "tpcTrash"
        UltraExplorerBarItem35.Text = "Trash Program"
        UltraExplorerBarItem36.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem36.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem36.Tag = "tpcWater"
        UltraExplorerBarItem36.Text = "Water Program"
        UltraExplorerBarItem37.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem37.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem37.Tag = "tpcWheels"
        UltraExplorerBarItem37.Text = "Wheels to Work"
        UltraExplorerBarItem38.Settings.Indent = 0
        UltraExplorerBarItem38.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem38.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem38.Tag = "tpcAppDet2"
        UltraExplorerBarItem38.Text = "App Details"
        UltraExplorerBarItem38.ToolTipText = "Application Details"
        UltraExplorerBarItem39.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem39.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem39.Tag = "tpcPrintCI"
        UltraExplorerBarItem39.Text = "Print Central Intake"
        UltraExplorerBarItem39.ToolTipText = "Print Central Intake"
        UltraExplorerBarItem40.Tag = "tpcPrintCC"
        UltraExplorerBarItem40.Text = "Print CLient Characteristics"
        UltraExplorerBarItem40.ToolTipText = "Print CLient Characteristics"
        UltraExplorerBarItem41.Tag = "tcpViewSSN"
        UltraExplorerBarItem41.Text = "View SSN"
        UltraExplorerBarItem41.ToolTipText = "View SSN"
        UltraExplorerBarItem42.Tag = "tcpFamilyDevelopment"
        UltraExplorerBarItem42.Text = "Family Development"
        UltraExplorerBarItem42.ToolTipText = "Family Development"
        UltraExplorerBarGroup2.Items.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem() {UltraExplorerBarItem27, UltraExplorerBarItem28, UltraExplorerBarItem29, UltraExplorerBarItem30, UltraExplorerBarItem31, UltraExplorerBarItem32, UltraExplorerBarItem33, UltraExplorerBarItem34, UltraExplorerBarItem35, UltraExplorerBarItem36, UltraExplorerBarItem37, UltraExplorerBarItem38, UltraExplorerBarItem39, UltraExplorerBarItem40, UltraExplorerBarItem41, UltraExplorerBarItem42})
        UltraExplorerBarGroup2.Key = "CentralIntake"
        UltraExplorerBarGroup2.Tag = "CentralIntake"
        UltraExplorerBarGroup2.Text = "Central Intake"
        UltraExplorerBarItem43.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem43.Tag = "tpcPrintAppNotificationLetter"
        UltraExplorerBarItem43.Text = "EAP Notification Letter"
        UltraExplorerBarItem43.ToolTipText = "EAP Notification Letter"
        UltraExplorerBarItem45.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem45.Tag = "tpcPrintClaimsAuditTrail"
        UltraExplorerBarItem45.Text = "Claim Audit Trail"
        UltraExplorerBarItem45.ToolTipText = "Claim Audit Trail"
        UltraExplorerBarItem46.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem46.Tag = "tpcPrintAppLetter"
        UltraExplorerBarItem46.Text = "EAP Application (Letter Size)"
        UltraExplorerBarItem46.ToolTipText = "EAP Application (Letter Size)"
        UltraExplorerBarItem47.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem47.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem47.Tag = "tpcPrintAppLetterCopy"
        UltraExplorerBarItem47.Text = "Copy of Application (Letter Size)"
        UltraExplorerBarItem47.ToolTipText = "Print Copy of Application (Letter Size)"
        Appearance49.TextHAlignAsString = "Left"
        UltraExplorerBarItem48.Settings.AppearancesLarge.Appearance = Appearance49
        Appearance83.TextHAlignAsString = "Left"
        UltraExplorerBarItem48.Settings.AppearancesSmall.Appearance = Appearance83
        UltraExplorerBarItem48.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem48.Tag = "tpcPrintNotes"
        UltraExplorerBarItem48.Text = "Notes"
        UltraExplorerBarItem48.ToolTipText = "Notes"
        UltraExplorerBarItem49.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem49.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem49.Tag = "tcpEAPMatrix"
        UltraExplorerBarItem49.Text = "EAP Matrix"
        UltraExplorerBarItem49.ToolTipText = "EAP Benefit Matrix"
        UltraExplorerBarItem50.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem50.Tag = "tpcPrintAppNoPreview"
        UltraExplorerBarItem50.Text = "EAP App No Preview"
        UltraExplorerBarItem50.Visible = False
        UltraExplorerBarItem51.Tag = "tcpEAPMatrixAuditTrail"
        UltraExplorerBarItem51.Text = "EAP Matrix Audit Trail"
        UltraExplorerBarItem51.ToolTipText = "EAP Matrix Audit Trail"
        UltraExplorerBarItem52.Settings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem52.Settings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarItem52.Tag = "tpcAppStatus1"
        UltraExplorerBarItem52.Text = "App Status"
        UltraExplorerBarItem52.ToolTipText = "Application Status"
        UltraExplorerBarItem52.Visible = False
        UltraExplorerBarItem6.Key = "tpcCoolVouch"
        UltraExplorerBarItem6.Tag = "tpcCoolVouch"
        UltraExplorerBarItem6.Text = "Cooling Voucher"
        UltraExplorerBarItem6.ToolTipText = "Cooling Voucher"
        UltraExplorerBarItem7.Key = "tpcUtilityBill"
        UltraExplorerBarItem7.Tag = "tpcUtilityBill"
        UltraExplorerBarItem7.Text = "Utility Bill"
        UltraExplorerBarItem7.ToolTipText = "Utility Bill"
        UltraExplorerBarItem8.Key = "tpcIncomeCalc"
        UltraExplorerBarItem8.Tag = "tpcIncomeCalc"
        UltraExplorerBarItem8.Text = "Income Calc"
        UltraExplorerBarItem8.ToolTipText = "Income Calc"
        UltraExplorerBarItem9.Key = "tpcLandLordAffidavit"
        UltraExplorerBarItem9.Tag = "tpcLandLordAffidavit"
        UltraExplorerBarItem9.Text = "Landlord Affidavit"
        UltraExplorerBarItem9.ToolTipText = "Landlord Affidavit"
        UltraExplorerBarItem18.Key = "tpcPrintAll"
        UltraExplorerBarItem18.Tag = "tpcPrintAll"
        UltraExplorerBarItem18.Text = "Print All"
        UltraExplorerBarItem18.ToolTipText = "Print All"
        UltraExplorerBarItem19.Key = "tpappvalack"
        UltraExplorerBarItem19.Tag = "tpappvalack"
        UltraExplorerBarItem19.Text = "Acknowledgements"
        UltraExplorerBarItem20.Tag = "tpcPrintActions"
        UltraExplorerBarItem20.Text = "Actions"
        UltraExplorerBarItem20.ToolTipText = "Print Actions Report"
        UltraExplorerBarGroup3.Items.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem() {UltraExplorerBarItem43, UltraExplorerBarItem45, UltraExplorerBarItem46, UltraExplorerBarItem47, UltraExplorerBarItem48, UltraExplorerBarItem49, UltraExplorerBarItem50, UltraExplorerBarItem51, UltraExplorerBarItem52, UltraExplorerBarItem6, UltraExplorerBarItem7, UltraExplorerBarItem8, UltraExplorerBarItem9, UltraExplorerBarItem18, UltraExplorerBarItem19, UltraExplorerBarItem20})
        UltraExplorerBarGroup3.ItemSettings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        UltraExplorerBarGroup3.Key = "Print"
        UltraExplorerBarGroup3.Tag = "Print"
        UltraExplorerBarGroup3.Text = "Print"
        UltraExplorerBarItem21.Checked = True
        UltraExplorerBarItem21.Key = "tpcAudit"
        UltraExplorerBarItem21.Tag = "tpcAudit"
        UltraExplorerBarItem21.Text = "Audit"
        UltraExplorerBarItem21.ToolTipText = "Audit"
        UltraExplorerBarItem22.Key = "tpcAuditStatus"
        UltraExplorerBarItem22.Tag = "tpcAuditStatus"
        UltraExplorerBarItem22.Text = "Status"
        UltraExplorerBarItem23.Key = "tpcAuditReport"
        UltraExplorerBarItem23.Tag = "tpcAuditReport"
        UltraExplorerBarItem23.Text = "Report"
        UltraExplorerBarItem23.ToolTipText = "Report"
        UltraExplorerBarGroup4.Items.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem() {UltraExplorerBarItem21, UltraExplorerBarItem22, UltraExplorerBarItem23})
        UltraExplorerBarGroup4.Key = "Audit"
        UltraExplorerBarGroup4.Tag = "Audit"
        UltraExplorerBarGroup4.Text = "Audit"
        UltraExplorerBarGroup4.Visible = False
        Me.uebNavigation.Groups.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup() {UltraExplorerBarGroup1, UltraExplorerBarGroup2, UltraExplorerBarGroup3, UltraExplorerBarGroup4})
        Me.uebNavigation.GroupSpacing = 5
        Me.uebNavigation.ItemSettings.ReserveImageSpace = Infragistics.Win.DefaultableBoolean.[False]
        Me.uebNavigation.ItemSettings.ShowToolTips = Infragistics.Win.DefaultableBoolean.[True]
        Me.uebNavigation.ItemSettings.UseDefaultImage = Infragistics.Win.DefaultableBoolean.[False]
        Me.uebNavigation.Location = New System.Drawing.Point(0, 0)
        Me.uebNavigation.Name = "uebNavigation"
        Me.uebNavigation.Size = New System.Drawing.Size(104, 608)
        Me.uebNavigation.Style = Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarStyle.Listbar
        Me.uebNavigation.TabIndex = 9
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(867, 4)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(100, 24)
        Me.cmdSave.TabIndex = 6
        Me.cmdSave.Text = "Save"
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(867, 28)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(100, 24)
        Me.cmdCancel.TabIndex = 7
        Me.cmdCancel.Text = "Cancel"
        Me.ToolTip1.SetToolTip(Me.cmdCancel, "Cancel any changes made and close this form")
        '
        'cmdEdit
        '
        Me.cmdEdit.Location = New System.Drawing.Point(867, 16)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(100, 24)
        Me.cmdEdit.TabIndex = 5
        Me.cmdEdit.Text = "Edit"
        Me.ToolTip1.SetToolTip(Me.cmdEdit, "Switch to edit mode")
        '
        'cmdDelete
        '
        Me.cmdDelete.Location = New System.Drawing.Point(0, 623)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(80, 24)
        Me.cmdDelete.TabIndex = 80
        Me.cmdDelete.Text = "Delete"
        Me.ToolTip1.SetToolTip(Me.cmdDelete, "Permanently delete this application")
        '
        'PrintDialog1
        '
        Me.PrintDialog1.AllowSomePages = True
        '
        'cbViewSSN
        '
        Me.cbViewSSN.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbViewSSN.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cbViewSSN.Location = New System.Drawing.Point(88, 623)
        Me.cbViewSSN.Name = "cbViewSSN"
        Me.cbViewSSN.Size = New System.Drawing.Size(16, 16)
        Me.cbViewSSN.TabIndex = 136
        Me.cbViewSSN.Visible = False
        '
        '_EVDELINFormBase_Toolbars_Dock_Area_Left
        '
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.BackColor = System.Drawing.SystemColors.Control
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 0)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.Name = "_EVDELINFormBase_Toolbars_Dock_Area_Left"
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 670)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Left.ToolbarsManager = Me.utmPopUps
        '
        'utmPopUps
        '
        Me.utmPopUps.DesignerFlags = 1
        Me.utmPopUps.DockWithinContainer = Me
        Me.utmPopUps.DockWithinContainerBaseType = GetType(DrateRex.BL.WelleFen.RIAAFormBase)
        Me.utmPopUps.ShowFullMenusDelay = 500
        UltraToolbar7.DockedColumn = 0
        UltraToolbar7.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Floating
        UltraToolbar7.DockedRow = 0
        UltraToolbar7.FloatingLocation = New System.Drawing.Point(1245, 307)
        UltraToolbar7.FloatingSize = New System.Drawing.Size(63, 22)
        UltraToolbar7.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool1})
        UltraToolbar7.ShowInToolbarList = False
        UltraToolbar7.Text = "uToolBar"
        UltraToolbar7.Visible = False
        Me.utmPopUps.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar7})
        PopupMenuTool7.SharedProps.Caption = "Provider"
        PopupMenuTool7.SharedProps.Category = "Provider"
        PopupMenuTool7.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool7, ButtonTool8})
        ButtonTool9.SharedProps.Caption = "Add A Provider"
        ButtonTool9.SharedProps.Category = "Provider"
        ButtonTool10.SharedProps.Caption = "Remove A Provider"
        ButtonTool10.SharedProps.Category = "Provider"
        Me.utmPopUps.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool7, ButtonTool9, ButtonTool10})
        '
        '_EVDELINFormBase_Toolbars_Dock_Area_Right
        '
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.BackColor = System.Drawing.SystemColors.Control
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(977, 0)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.Name = "_EVDELINFormBase_Toolbars_Dock_Area_Right"
        Me._EVDELINFormBase_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 670)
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
        Me._EVDELINFormBase_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(977, 0)
        Me._EVDELINFormBase_Toolbars_Dock_Area_Top.ToolbarsManager = Me.utmPopUps
    End Sub

End Class
