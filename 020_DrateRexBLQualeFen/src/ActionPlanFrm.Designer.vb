<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ActionPlanFrm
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FDActionPlanGoalKey", 0, Nothing, 38195322, 0, 0)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GoalDurationNumber", 1, Nothing, 38195322, 1, 0)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GoalLetter", 2, Nothing, 38195322, 2, 0)
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GoalNarrative", 3, Nothing, 38195322, 3, 0)
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TargetDate", 4, Nothing, 38195322, 4, 0)
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CompletedDate", 5, Nothing, 38195322, 5, 0)
        Dim UltraGridGroup3 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195322)
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FDActionPlanKey", 0, Nothing, 38195322, 0, 0)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NoteDate", 1, Nothing, 38195322, 1, 0)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Narrative", 2, Nothing, 38195322, 2, 0)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UserKey", 3, Nothing, 38195322, 3, 0)
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FDActionPlanNoteKey", 4, Nothing, 38195322, 4, 0)
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("InputUserName", 5)
        Dim UltraGridGroup4 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195322)
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DateButton3 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.cmdClose = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel41 = New Infragistics.Win.Misc.UltraLabel
        Me.uTxtGoal = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel40 = New Infragistics.Win.Misc.UltraLabel
        Me.grdActions = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.lblHohInfoPage = New Infragistics.Win.Misc.UltraLabel
        Me.cmdPrintRpt = New Infragistics.Win.Misc.UltraButton
        Me.cmdDeleteGoal = New Infragistics.Win.Misc.UltraButton
        Me.cmdAddGoal = New Infragistics.Win.Misc.UltraButton
        Me.grdNotes = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.cmdAddNote = New Infragistics.Win.Misc.UltraButton
        Me.cmdDeleteNote = New Infragistics.Win.Misc.UltraButton
        Me.uTxtNote = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.uccTargetDate = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.uccCompleteDate = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.uccNoteDate = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.uTxtGoalLetter = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel
        Me.cboGoalDuration = New System.Windows.Forms.ComboBox
        Me.uTxtGoalNumber = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel
        Me.uTxtRevisionNumber = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
        Me.cboInitialThreshold = New System.Windows.Forms.ComboBox
        Me.UltraLabel43 = New Infragistics.Win.Misc.UltraLabel
        Me.cboGoalThreshold = New System.Windows.Forms.ComboBox
        Me.UltraLabel42 = New Infragistics.Win.Misc.UltraLabel
        Me.cboLifeArea = New System.Windows.Forms.ComboBox
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.cmdEditGoal = New Infragistics.Win.Misc.UltraButton
        Me.cmdEditNote = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        CType(Me.uTxtGoal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdActions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uTxtNote, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uccTargetDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uccCompleteDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uccNoteDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uTxtGoalLetter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uTxtGoalNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uTxtRevisionNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkIsDirty
        '
        Me.chkIsDirty.Location = New System.Drawing.Point(0, 35)
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(524, 584)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(100, 23)
        Me.cmdClose.TabIndex = 320
        Me.cmdClose.Text = "Close"
        '
        'UltraLabel41
        '
        Appearance66.FontData.SizeInPoints = 8.0!
        Me.UltraLabel41.Appearance = Appearance66
        Me.UltraLabel41.Location = New System.Drawing.Point(422, 244)
        Me.UltraLabel41.Name = "UltraLabel41"
        Me.UltraLabel41.Size = New System.Drawing.Size(68, 14)
        Me.UltraLabel41.TabIndex = 281
        Me.UltraLabel41.Text = "Target Date"
        '
        'uTxtGoal
        '
        Appearance67.FontData.SizeInPoints = 9.0!
        Me.uTxtGoal.Appearance = Appearance67
        Me.uTxtGoal.Enabled = False
        Me.uTxtGoal.Location = New System.Drawing.Point(14, 265)
        Me.uTxtGoal.Multiline = True
        Me.uTxtGoal.Name = "uTxtGoal"
        Me.uTxtGoal.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.uTxtGoal.Size = New System.Drawing.Size(400, 48)
        Me.uTxtGoal.TabIndex = 307
        '
        'UltraLabel40
        '
        Appearance68.FontData.SizeInPoints = 8.0!
        Me.UltraLabel40.Appearance = Appearance68
        Me.UltraLabel40.Location = New System.Drawing.Point(287, 192)
        Me.UltraLabel40.Name = "UltraLabel40"
        Me.UltraLabel40.Size = New System.Drawing.Size(69, 20)
        Me.UltraLabel40.TabIndex = 278
        Me.UltraLabel40.Text = "Goal Letter:"
        '
        'grdActions
        '
        Me.grdActions.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdActions.Cursor = System.Windows.Forms.Cursors.Hand
        Me.grdActions.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn35.Hidden = True
        UltraGridColumn35.Width = 8
        UltraGridColumn6.Header.Caption = "Goal Duration Number"
        UltraGridColumn6.Hidden = True
        UltraGridColumn6.Width = 8
        Appearance16.TextHAlignAsString = "Center"
        UltraGridColumn7.CellAppearance = Appearance16
        UltraGridColumn7.DefaultCellValue = "Details"
        UltraGridColumn7.Header.Caption = "Goal Letter"
        UltraGridColumn7.NullText = "Details"
        UltraGridColumn7.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn7.Width = 189
        UltraGridColumn8.Header.Caption = "Goal"
        UltraGridColumn8.Width = 190
        UltraGridColumn9.Header.Caption = "Target Date"
        UltraGridColumn9.Width = 106
        UltraGridColumn10.Header.Caption = "Completed Date"
        UltraGridColumn10.Width = 95
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn35, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10})
        UltraGridBand3.GroupHeadersVisible = False
        UltraGridBand3.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup3})
        UltraGridBand3.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand3.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        UltraGridBand3.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        UltraGridBand3.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        UltraGridBand3.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand3.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Me.grdActions.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.grdActions.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.grdActions.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.grdActions.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Horizontal
        Me.grdActions.Location = New System.Drawing.Point(13, 38)
        Me.grdActions.Name = "grdActions"
        Me.grdActions.Size = New System.Drawing.Size(618, 143)
        Me.grdActions.TabIndex = 277
        '
        'lblHohInfoPage
        '
        Appearance71.TextHAlignAsString = "Center"
        Me.lblHohInfoPage.Appearance = Appearance71
        Me.lblHohInfoPage.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHohInfoPage.Location = New System.Drawing.Point(202, 8)
        Me.lblHohInfoPage.Name = "lblHohInfoPage"
        Me.lblHohInfoPage.Size = New System.Drawing.Size(240, 24)
        Me.lblHohInfoPage.TabIndex = 282
        Me.lblHohInfoPage.Text = "Action Plan Goals"
        '
        'cmdPrintRpt
        '
        Me.cmdPrintRpt.Location = New System.Drawing.Point(418, 586)
        Me.cmdPrintRpt.Name = "cmdPrintRpt"
        Me.cmdPrintRpt.Size = New System.Drawing.Size(98, 23)
        Me.cmdPrintRpt.TabIndex = 319
        Me.cmdPrintRpt.Text = "Print"
        '
        'cmdDeleteGoal
        '
        Me.cmdDeleteGoal.Location = New System.Drawing.Point(568, 290)
        Me.cmdDeleteGoal.Name = "cmdDeleteGoal"
        Me.cmdDeleteGoal.Size = New System.Drawing.Size(58, 23)
        Me.cmdDeleteGoal.TabIndex = 312
        Me.cmdDeleteGoal.Text = "Delete"
        '
        'cmdAddGoal
        '
        Me.cmdAddGoal.Location = New System.Drawing.Point(420, 290)
        Me.cmdAddGoal.Name = "cmdAddGoal"
        Me.cmdAddGoal.Size = New System.Drawing.Size(58, 23)
        Me.cmdAddGoal.TabIndex = 310
        Me.cmdAddGoal.Text = "Add"
        '
        'grdNotes
        '
        Me.grdNotes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdNotes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.grdNotes.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn1.Hidden = True
        UltraGridColumn1.Width = 115
        UltraGridColumn2.Header.Caption = "Note Date"
        UltraGridColumn2.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(97, 0)
        UltraGridColumn2.Width = 307
        UltraGridColumn3.Width = 273
        Appearance13.TextHAlignAsString = "Center"
        UltraGridColumn4.CellAppearance = Appearance13
        UltraGridColumn4.DefaultCellValue = "Details"
        UltraGridColumn4.Header.Caption = "User Key"
        UltraGridColumn4.Hidden = True
        UltraGridColumn4.NullText = "Details"
        UltraGridColumn4.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        UltraGridColumn4.Width = 155
        UltraGridColumn5.Hidden = True
        UltraGridColumn36.Header.Caption = "Added By"
        UltraGridColumn36.Header.VisiblePosition = 5
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn36})
        UltraGridBand4.GroupHeadersVisible = False
        UltraGridBand4.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup4})
        UltraGridBand4.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand4.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        UltraGridBand4.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        UltraGridBand4.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        UltraGridBand4.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand4.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        UltraGridBand4.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        UltraGridBand4.UseRowLayout = True
        Me.grdNotes.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.grdNotes.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.grdNotes.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.[Select]
        Me.grdNotes.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.grdNotes.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Horizontal
        Me.grdNotes.Location = New System.Drawing.Point(12, 354)
        Me.grdNotes.Name = "grdNotes"
        Me.grdNotes.Size = New System.Drawing.Size(618, 174)
        Me.grdNotes.TabIndex = 313
        '
        'cmdAddNote
        '
        Me.cmdAddNote.Location = New System.Drawing.Point(418, 555)
        Me.cmdAddNote.Name = "cmdAddNote"
        Me.cmdAddNote.Size = New System.Drawing.Size(58, 23)
        Me.cmdAddNote.TabIndex = 316
        Me.cmdAddNote.Text = "Add"
        '
        'cmdDeleteNote
        '
        Me.cmdDeleteNote.Location = New System.Drawing.Point(566, 555)
        Me.cmdDeleteNote.Name = "cmdDeleteNote"
        Me.cmdDeleteNote.Size = New System.Drawing.Size(58, 23)
        Me.cmdDeleteNote.TabIndex = 318
        Me.cmdDeleteNote.Text = "Delete"
        '
        'uTxtNote
        '
        Appearance76.FontData.SizeInPoints = 9.0!
        Me.uTxtNote.Appearance = Appearance76
        Me.uTxtNote.Enabled = False
        Me.uTxtNote.Location = New System.Drawing.Point(12, 555)
        Me.uTxtNote.Multiline = True
        Me.uTxtNote.Name = "uTxtNote"
        Me.uTxtNote.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.uTxtNote.Size = New System.Drawing.Size(400, 52)
        Me.uTxtNote.TabIndex = 315
        '
        'UltraLabel3
        '
        Appearance73.TextHAlignAsString = "Center"
        Me.UltraLabel3.Appearance = Appearance73
        Me.UltraLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel3.Location = New System.Drawing.Point(202, 324)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(240, 24)
        Me.UltraLabel3.TabIndex = 295
        Me.UltraLabel3.Text = "Action Plan Notes"
        '
        'uccTargetDate
        '
        Appearance74.ForeColorDisabled = System.Drawing.Color.Black
        Me.uccTargetDate.Appearance = Appearance74
        Me.uccTargetDate.BackColor = System.Drawing.SystemColors.Window
        Me.uccTargetDate.DateButtons.Add(DateButton1)
        Me.uccTargetDate.Enabled = False
        Me.uccTargetDate.Location = New System.Drawing.Point(420, 265)
        Me.uccTargetDate.Name = "uccTargetDate"
        Me.uccTargetDate.NonAutoSizeHeight = 21
        Me.uccTargetDate.Size = New System.Drawing.Size(98, 21)
        Me.uccTargetDate.TabIndex = 308
        Me.uccTargetDate.Value = New Date(2007, 6, 8, 0, 0, 0, 0)
        '
        'uccCompleteDate
        '
        Appearance75.ForeColorDisabled = System.Drawing.Color.Black
        Me.uccCompleteDate.Appearance = Appearance75
        Me.uccCompleteDate.BackColor = System.Drawing.SystemColors.Window
        Me.uccCompleteDate.DateButtons.Add(DateButton2)
        Me.uccCompleteDate.Enabled = False
        Me.uccCompleteDate.Location = New System.Drawing.Point(526, 265)
        Me.uccCompleteDate.Name = "uccCompleteDate"
        Me.uccCompleteDate.NonAutoSizeHeight = 21
        Me.uccCompleteDate.Size = New System.Drawing.Size(100, 21)
        Me.uccCompleteDate.TabIndex = 309
        Me.uccCompleteDate.Value = New Date(2007, 6, 8, 0, 0, 0, 0)
        '
        'UltraLabel4
        '
        Appearance19.FontData.SizeInPoints = 8.0!
        Me.UltraLabel4.Appearance = Appearance19
        Me.UltraLabel4.Location = New System.Drawing.Point(526, 245)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(100, 14)
        Me.UltraLabel4.TabIndex = 299
        Me.UltraLabel4.Text = "Complete Date"
        '
        'uccNoteDate
        '
        Appearance77.ForeColorDisabled = System.Drawing.Color.Black
        Me.uccNoteDate.Appearance = Appearance77
        Me.uccNoteDate.BackColor = System.Drawing.SystemColors.Window
        Me.uccNoteDate.DateButtons.Add(DateButton3)
        Me.uccNoteDate.Enabled = False
        Me.uccNoteDate.Location = New System.Drawing.Point(90, 531)
        Me.uccNoteDate.Name = "uccNoteDate"
        Me.uccNoteDate.NonAutoSizeHeight = 21
        Me.uccNoteDate.Size = New System.Drawing.Size(98, 21)
        Me.uccNoteDate.TabIndex = 314
        Me.uccNoteDate.Value = New Date(2007, 6, 8, 0, 0, 0, 0)
        '
        'UltraLabel5
        '
        Appearance78.FontData.SizeInPoints = 8.0!
        Me.UltraLabel5.Appearance = Appearance78
        Me.UltraLabel5.Location = New System.Drawing.Point(12, 534)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(72, 14)
        Me.UltraLabel5.TabIndex = 301
        Me.UltraLabel5.Text = "Note Date"
        '
        'uTxtGoalLetter
        '
        Appearance72.FontData.SizeInPoints = 9.0!
        Me.uTxtGoalLetter.Appearance = Appearance72
        Me.uTxtGoalLetter.Enabled = False
        Me.uTxtGoalLetter.Location = New System.Drawing.Point(355, 187)
        Me.uTxtGoalLetter.MaxLength = 2
        Me.uTxtGoalLetter.Name = "uTxtGoalLetter"
        Me.uTxtGoalLetter.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.uTxtGoalLetter.Size = New System.Drawing.Size(55, 23)
        Me.uTxtGoalLetter.TabIndex = 302
        '
        'UltraLabel6
        '
        Appearance3.FontData.SizeInPoints = 8.0!
        Me.UltraLabel6.Appearance = Appearance3
        Me.UltraLabel6.Location = New System.Drawing.Point(419, 192)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(77, 15)
        Me.UltraLabel6.TabIndex = 303
        Me.UltraLabel6.Text = "Goal Duration:"
        '
        'cboGoalDuration
        '
        Me.cboGoalDuration.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGoalDuration.Enabled = False
        Me.cboGoalDuration.FormattingEnabled = True
        Me.cboGoalDuration.Location = New System.Drawing.Point(502, 186)
        Me.cboGoalDuration.MaxDropDownItems = 6
        Me.cboGoalDuration.Name = "cboGoalDuration"
        Me.cboGoalDuration.Size = New System.Drawing.Size(128, 21)
        Me.cboGoalDuration.TabIndex = 303
        '
        'uTxtGoalNumber
        '
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.uTxtGoalNumber.Appearance = Appearance1
        Me.uTxtGoalNumber.Enabled = False
        Me.uTxtGoalNumber.Location = New System.Drawing.Point(76, 187)
        Me.uTxtGoalNumber.MaxLength = 2
        Me.uTxtGoalNumber.Name = "uTxtGoalNumber"
        Me.uTxtGoalNumber.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.uTxtGoalNumber.Size = New System.Drawing.Size(58, 23)
        Me.uTxtGoalNumber.TabIndex = 300
        '
        'UltraLabel7
        '
        Appearance81.FontData.SizeInPoints = 8.0!
        Me.UltraLabel7.Appearance = Appearance81
        Me.UltraLabel7.Location = New System.Drawing.Point(15, 191)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(55, 15)
        Me.UltraLabel7.TabIndex = 305
        Me.UltraLabel7.Text = "Goal No."
        '
        'uTxtRevisionNumber
        '
        Appearance98.FontData.SizeInPoints = 9.0!
        Me.uTxtRevisionNumber.Appearance = Appearance98
        Me.uTxtRevisionNumber.Enabled = False
        Me.uTxtRevisionNumber.Location = New System.Drawing.Point(216, 187)
        Me.uTxtRevisionNumber.MaxLength = 4
        Me.uTxtRevisionNumber.Name = "uTxtRevisionNumber"
        Me.uTxtRevisionNumber.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.uTxtRevisionNumber.Size = New System.Drawing.Size(65, 23)
        Me.uTxtRevisionNumber.TabIndex = 301
        '
        'UltraLabel8
        '
        Appearance100.FontData.SizeInPoints = 8.0!
        Me.UltraLabel8.Appearance = Appearance100
        Me.UltraLabel8.Location = New System.Drawing.Point(141, 191)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(69, 15)
        Me.UltraLabel8.TabIndex = 307
        Me.UltraLabel8.Text = "Revision No."
        '
        'cboInitialThreshold
        '
        Me.cboInitialThreshold.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboInitialThreshold.Enabled = False
        Me.cboInitialThreshold.FormattingEnabled = True
        Me.cboInitialThreshold.Location = New System.Drawing.Point(282, 216)
        Me.cboInitialThreshold.MaxDropDownItems = 6
        Me.cboInitialThreshold.Name = "cboInitialThreshold"
        Me.cboInitialThreshold.Size = New System.Drawing.Size(128, 21)
        Me.cboInitialThreshold.TabIndex = 305
        '
        'UltraLabel43
        '
        Appearance102.FontData.SizeInPoints = 8.0!
        Me.UltraLabel43.Appearance = Appearance102
        Me.UltraLabel43.Location = New System.Drawing.Point(191, 222)
        Me.UltraLabel43.Name = "UltraLabel43"
        Me.UltraLabel43.Size = New System.Drawing.Size(90, 15)
        Me.UltraLabel43.TabIndex = 315
        Me.UltraLabel43.Text = "Initial Threshold:"
        '
        'cboGoalThreshold
        '
        Me.cboGoalThreshold.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGoalThreshold.Enabled = False
        Me.cboGoalThreshold.FormattingEnabled = True
        Me.cboGoalThreshold.Location = New System.Drawing.Point(503, 216)
        Me.cboGoalThreshold.MaxDropDownItems = 6
        Me.cboGoalThreshold.Name = "cboGoalThreshold"
        Me.cboGoalThreshold.Size = New System.Drawing.Size(128, 21)
        Me.cboGoalThreshold.TabIndex = 306
        '
        'UltraLabel42
        '
        Appearance101.FontData.SizeInPoints = 8.0!
        Me.UltraLabel42.Appearance = Appearance101
        Me.UltraLabel42.Location = New System.Drawing.Point(415, 222)
        Me.UltraLabel42.Name = "UltraLabel42"
        Me.UltraLabel42.Size = New System.Drawing.Size(91, 15)
        Me.UltraLabel42.TabIndex = 313
        Me.UltraLabel42.Text = "Goal Threshold:"
        '
        'cboLifeArea
        '
        Me.cboLifeArea.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLifeArea.FormattingEnabled = True
        Me.cboLifeArea.Location = New System.Drawing.Point(76, 217)
        Me.cboLifeArea.MaxDropDownItems = 6
        Me.cboLifeArea.Name = "cboLifeArea"
        Me.cboLifeArea.Size = New System.Drawing.Size(113, 21)
        Me.cboLifeArea.TabIndex = 304
        '
        'UltraLabel1
        '
        Appearance103.FontData.SizeInPoints = 8.0!
        Me.UltraLabel1.Appearance = Appearance103
        Me.UltraLabel1.Location = New System.Drawing.Point(14, 222)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(56, 15)
        Me.UltraLabel1.TabIndex = 311
        Me.UltraLabel1.Text = "Life Area:"
        '
        'cmdEditGoal
        '
        Me.cmdEditGoal.Location = New System.Drawing.Point(484, 290)
        Me.cmdEditGoal.Name = "cmdEditGoal"
        Me.cmdEditGoal.Size = New System.Drawing.Size(78, 23)
        Me.cmdEditGoal.TabIndex = 311
        Me.cmdEditGoal.Text = "Edit"
        '
        'cmdEditNote
        '
        Me.cmdEditNote.Location = New System.Drawing.Point(482, 555)
        Me.cmdEditNote.Name = "cmdEditNote"
        Me.cmdEditNote.Size = New System.Drawing.Size(78, 23)
        Me.cmdEditNote.TabIndex = 317
        Me.cmdEditNote.Text = "Edit"
        '
        'UltraLabel2
        '
        Appearance79.FontData.SizeInPoints = 8.0!
        Me.UltraLabel2.Appearance = Appearance79
        Me.UltraLabel2.Location = New System.Drawing.Point(15, 245)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(55, 15)
        Me.UltraLabel2.TabIndex = 319
        Me.UltraLabel2.Text = "Narrative:"
        '
        'ActionPlanFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(636, 615)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.cmdEditNote)
        Me.Controls.Add(Me.cmdEditGoal)
        Me.Controls.Add(Me.cboInitialThreshold)
        Me.Controls.Add(Me.UltraLabel43)
        Me.Controls.Add(Me.cboGoalThreshold)
        Me.Controls.Add(Me.UltraLabel42)
        Me.Controls.Add(Me.cboLifeArea)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.uTxtRevisionNumber)
        Me.Controls.Add(Me.UltraLabel8)
        Me.Controls.Add(Me.uTxtGoalNumber)
        Me.Controls.Add(Me.UltraLabel7)
        Me.Controls.Add(Me.cboGoalDuration)
        Me.Controls.Add(Me.UltraLabel6)
        Me.Controls.Add(Me.uTxtGoalLetter)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.uccNoteDate)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.uccCompleteDate)
        Me.Controls.Add(Me.uccTargetDate)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.cmdAddNote)
        Me.Controls.Add(Me.cmdDeleteNote)
        Me.Controls.Add(Me.uTxtNote)
        Me.Controls.Add(Me.grdNotes)
        Me.Controls.Add(Me.cmdAddGoal)
        Me.Controls.Add(Me.cmdDeleteGoal)
        Me.Controls.Add(Me.cmdPrintRpt)
        Me.Controls.Add(Me.lblHohInfoPage)
        Me.Controls.Add(Me.UltraLabel41)
        Me.Controls.Add(Me.uTxtGoal)
        Me.Controls.Add(Me.UltraLabel40)
        Me.Controls.Add(Me.grdActions)
        Me.Controls.Add(Me.cmdClose)
        Me.Name = "ActionPlanFrm"
        Me.Text = "ActionPlan"
        Me.Controls.SetChildIndex(Me.cmdClose, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.grdActions, 0)
        Me.Controls.SetChildIndex(Me.UltraLabel40, 0)
        Me.Controls.SetChildIndex(Me.uTxtGoal, 0)
        Me.Controls.SetChildIndex(Me.UltraLabel41, 0)
        Me.Controls.SetChildIndex(Me.lblHohInfoPage, 0)
        Me.Controls.SetChildIndex(Me.cmdPrintRpt, 0)
        Me.Controls.SetChildIndex(Me.cmdDeleteGoal, 0)
        Me.Controls.SetChildIndex(Me.cmdAddGoal, 0)
        Me.Controls.SetChildIndex(Me.grdNotes, 0)
        Me.Controls.SetChildIndex(Me.uTxtNote, 0)
        Me.Controls.SetChildIndex(Me.cmdDeleteNote, 0)
        Me.Controls.SetChildIndex(Me.cmdAddNote, 0)
        Me.Controls.SetChildIndex(Me.UltraLabel3, 0)
        Me.Controls.SetChildIndex(Me.uccTargetDate, 0)
        Me.Controls.SetChildIndex(Me.uccCompleteDate, 0)
        Me.Controls.SetChildIndex(Me.UltraLabel4, 0)
        Me.Controls.SetChildIndex(Me.uccNoteDate, 0)
        Me.Controls.SetChildIndex(Me.UltraLabel5, 0)
        Me.Controls.SetChildIndex(Me.uTxtGoalLetter, 0)
        Me.Controls.SetChildIndex(Me.UltraLabel6, 0)
        Me.Controls.SetChildIndex(Me.cboGoalDuration, 0)
        Me.Controls.SetChildIndex(Me.UltraLabel7, 0)
        Me.Controls.SetChildIndex(Me.uTxtGoalNumber, 0)
        Me.Controls.SetChildIndex(Me.UltraLabel8, 0)
        Me.Controls.SetChildIndex(Me.uTxtRevisionNumber, 0)
        Me.Controls.SetChildIndex(Me.UltraLabel1, 0)
        Me.Controls.SetChildIndex(Me.cboLifeArea, 0)
        Me.Controls.SetChildIndex(Me.UltraLabel42, 0)
        Me.Controls.SetChildIndex(Me.cboGoalThreshold, 0)
        Me.Controls.SetChildIndex(Me.UltraLabel43, 0)
        Me.Controls.SetChildIndex(Me.cboInitialThreshold, 0)
        Me.Controls.SetChildIndex(Me.cmdEditGoal, 0)
        Me.Controls.SetChildIndex(Me.cmdEditNote, 0)
        Me.Controls.SetChildIndex(Me.UltraLabel2, 0)
        CType(Me.uTxtGoal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdActions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uTxtNote, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uccTargetDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uccCompleteDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uccNoteDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uTxtGoalLetter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uTxtGoalNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uTxtRevisionNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdClose As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel41 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents uTxtGoal As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel40 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents grdActions As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents lblHohInfoPage As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmdPrintRpt As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdDeleteGoal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdAddGoal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents grdNotes As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents cmdAddNote As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdDeleteNote As Infragistics.Win.Misc.UltraButton
    Friend WithEvents uTxtNote As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents uccTargetDate As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents uccCompleteDate As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents uccNoteDate As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents uTxtGoalLetter As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cboGoalDuration As System.Windows.Forms.ComboBox
    Friend WithEvents uTxtGoalNumber As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents uTxtRevisionNumber As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cboInitialThreshold As System.Windows.Forms.ComboBox
    Friend WithEvents UltraLabel43 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cboGoalThreshold As System.Windows.Forms.ComboBox
    Friend WithEvents UltraLabel42 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cboLifeArea As System.Windows.Forms.ComboBox
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmdEditGoal As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdEditNote As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
End Class
