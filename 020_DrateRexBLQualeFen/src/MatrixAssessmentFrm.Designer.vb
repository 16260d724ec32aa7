<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatrixAssessmentFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cmdClose As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel41 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UTxtNotes As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel40 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents grdLifeAreas As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents lblHohInfoPage As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cboMatrixScore As System.Windows.Forms.ComboBox
    Friend WithEvents cmdSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents uLblScore As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cboAssessmentType As System.Windows.Forms.ComboBox
    Friend WithEvents uTxtDescription As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents uTxtDate As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents cmdPrint As Infragistics.Win.Misc.UltraButton
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MatrixLifeAreaDescription", 0, Nothing, 38195322, 2, 0)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CriteriaDescription", 1, Nothing, 38195322, 5, 0)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Points", 2, Nothing, 38195322, 6, 0)
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ThresholdDescription", 3, Nothing, 38195322, 4, 0)
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FDMatrixAssessmentKey", 4, Nothing, 38195322, 0, 0)
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FDMatrixLifeAreKey", 5, Nothing, 38195322, 1, 0)
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FDMatrixThresholdKey", 6, Nothing, 38195322, 3, 0)
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AssessmentDate", 7)
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Score", 8)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Description", 9)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AssessmentTypeKey", 10)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Note", 11)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UserKey", 12)
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("InputUserName", 13)
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ApplicationKey", 14)
        Dim UltraGridGroup1 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup(38195322)
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Me.cmdClose = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel41 = New Infragistics.Win.Misc.UltraLabel
        Me.UTxtNotes = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel40 = New Infragistics.Win.Misc.UltraLabel
        Me.grdLifeAreas = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.lblHohInfoPage = New Infragistics.Win.Misc.UltraLabel
        Me.cboMatrixScore = New System.Windows.Forms.ComboBox
        Me.cmdSave = New Infragistics.Win.Misc.UltraButton
        Me.uLblScore = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.cboAssessmentType = New System.Windows.Forms.ComboBox
        Me.uTxtDescription = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.uTxtDate = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.cmdPrint = New Infragistics.Win.Misc.UltraButton
        CType(Me.UTxtNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdLifeAreas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uTxtDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uTxtDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkIsDirty
        '
        Me.chkIsDirty.Location = New System.Drawing.Point(-20, 1)
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(564, 392)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(62, 23)
        Me.cmdClose.TabIndex = 305
        Me.cmdClose.Text = "Close"
        '
        'UltraLabel41
        '
        Appearance1.FontData.SizeInPoints = 8.0!
        Me.UltraLabel41.Appearance = Appearance1
        Me.UltraLabel41.Location = New System.Drawing.Point(420, 339)
        Me.UltraLabel41.Name = "UltraLabel41"
        Me.UltraLabel41.Size = New System.Drawing.Size(50, 14)
        Me.UltraLabel41.TabIndex = 276
        Me.UltraLabel41.Text = "Score:"
        '
        'UTxtNotes
        '
        Appearance13.FontData.SizeInPoints = 9.0!
        Me.UTxtNotes.Appearance = Appearance13
        Me.UTxtNotes.Location = New System.Drawing.Point(12, 360)
        Me.UTxtNotes.Multiline = True
        Me.UTxtNotes.Name = "UTxtNotes"
        Me.UTxtNotes.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.UTxtNotes.Size = New System.Drawing.Size(400, 55)
        Me.UTxtNotes.TabIndex = 301
        '
        'UltraLabel40
        '
        Appearance14.FontData.SizeInPoints = 8.0!
        Me.UltraLabel40.Appearance = Appearance14
        Me.UltraLabel40.Location = New System.Drawing.Point(12, 339)
        Me.UltraLabel40.Name = "UltraLabel40"
        Me.UltraLabel40.Size = New System.Drawing.Size(45, 15)
        Me.UltraLabel40.TabIndex = 273
        Me.UltraLabel40.Text = "Notes:"
        '
        'grdLifeAreas
        '
        Me.grdLifeAreas.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdLifeAreas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.grdLifeAreas.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        UltraGridColumn27.Header.Caption = "Life Area"
        UltraGridColumn27.Width = 155
        UltraGridColumn1.Header.Caption = "Criteria"
        UltraGridColumn1.Width = 202
        UltraGridColumn7.Width = 36
        Appearance23.TextHAlignAsString = "Center"
        UltraGridColumn10.CellAppearance = Appearance23
        UltraGridColumn10.Header.Caption = "Threshold"
        UltraGridColumn10.NullText = ""
        UltraGridColumn10.Width = 187
        UltraGridColumn11.Hidden = True
        UltraGridColumn11.Width = 56
        UltraGridColumn12.Hidden = True
        UltraGridColumn12.Width = 10
        UltraGridColumn13.Hidden = True
        UltraGridColumn13.Width = 196
        UltraGridColumn14.Header.VisiblePosition = 7
        UltraGridColumn14.Hidden = True
        UltraGridColumn15.Header.VisiblePosition = 8
        UltraGridColumn15.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 9
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.Header.VisiblePosition = 10
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.VisiblePosition = 11
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.Header.VisiblePosition = 12
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.Header.VisiblePosition = 13
        UltraGridColumn6.Hidden = True
        UltraGridColumn8.Header.VisiblePosition = 14
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn27, UltraGridColumn1, UltraGridColumn7, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn8})
        UltraGridBand1.GroupHeadersVisible = False
        UltraGridBand1.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup1})
        UltraGridBand1.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand1.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        UltraGridBand1.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        UltraGridBand1.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        UltraGridBand1.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridBand1.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridBand1.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Me.grdLifeAreas.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.grdLifeAreas.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.grdLifeAreas.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Horizontal
        Me.grdLifeAreas.Location = New System.Drawing.Point(8, 38)
        Me.grdLifeAreas.Name = "grdLifeAreas"
        Me.grdLifeAreas.Size = New System.Drawing.Size(618, 268)
        Me.grdLifeAreas.TabIndex = 297
        '
        'lblHohInfoPage
        '
        Appearance5.TextHAlignAsString = "Center"
        Me.lblHohInfoPage.Appearance = Appearance5
        Me.lblHohInfoPage.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHohInfoPage.Location = New System.Drawing.Point(209, 12)
        Me.lblHohInfoPage.Name = "lblHohInfoPage"
        Me.lblHohInfoPage.Size = New System.Drawing.Size(240, 24)
        Me.lblHohInfoPage.TabIndex = 277
        Me.lblHohInfoPage.Text = "Family Development Matrix"
        '
        'cboMatrixScore
        '
        Me.cboMatrixScore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMatrixScore.FormattingEnabled = True
        Me.cboMatrixScore.Location = New System.Drawing.Point(420, 360)
        Me.cboMatrixScore.MaxDropDownItems = 6
        Me.cboMatrixScore.Name = "cboMatrixScore"
        Me.cboMatrixScore.Size = New System.Drawing.Size(205, 21)
        Me.cboMatrixScore.TabIndex = 302
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(420, 392)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(65, 23)
        Me.cmdSave.TabIndex = 303
        Me.cmdSave.Text = "Save"
        '
        'uLblScore
        '
        Appearance7.FontData.SizeInPoints = 8.0!
        Me.uLblScore.Appearance = Appearance7
        Me.uLblScore.Location = New System.Drawing.Point(455, 339)
        Me.uLblScore.Name = "uLblScore"
        Me.uLblScore.Size = New System.Drawing.Size(20, 14)
        Me.uLblScore.TabIndex = 280
        Me.uLblScore.Text = "0.0"
        '
        'UltraLabel1
        '
        Appearance4.FontData.SizeInPoints = 8.0!
        Me.UltraLabel1.Appearance = Appearance4
        Me.UltraLabel1.Location = New System.Drawing.Point(12, 318)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(29, 14)
        Me.UltraLabel1.TabIndex = 282
        Me.UltraLabel1.Text = "Date"
        '
        'UltraLabel2
        '
        Appearance2.FontData.SizeInPoints = 8.0!
        Me.UltraLabel2.Appearance = Appearance2
        Me.UltraLabel2.Location = New System.Drawing.Point(151, 318)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(29, 14)
        Me.UltraLabel2.TabIndex = 284
        Me.UltraLabel2.Text = "Type"
        '
        'cboAssessmentType
        '
        Me.cboAssessmentType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAssessmentType.FormattingEnabled = True
        Me.cboAssessmentType.Location = New System.Drawing.Point(186, 312)
        Me.cboAssessmentType.MaxDropDownItems = 6
        Me.cboAssessmentType.Name = "cboAssessmentType"
        Me.cboAssessmentType.Size = New System.Drawing.Size(128, 21)
        Me.cboAssessmentType.TabIndex = 299
        '
        'uTxtDescription
        '
        Appearance3.FontData.SizeInPoints = 9.0!
        Me.uTxtDescription.Appearance = Appearance3
        Me.uTxtDescription.Location = New System.Drawing.Point(389, 312)
        Me.uTxtDescription.Multiline = True
        Me.uTxtDescription.Name = "uTxtDescription"
        Me.uTxtDescription.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.uTxtDescription.Size = New System.Drawing.Size(236, 20)
        Me.uTxtDescription.TabIndex = 300
        '
        'UltraLabel3
        '
        Appearance6.FontData.SizeInPoints = 8.0!
        Me.UltraLabel3.Appearance = Appearance6
        Me.UltraLabel3.Location = New System.Drawing.Point(320, 318)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(63, 14)
        Me.UltraLabel3.TabIndex = 287
        Me.UltraLabel3.Text = "Description"
        '
        'uTxtDate
        '
        Appearance8.ForeColorDisabled = System.Drawing.Color.Black
        Me.uTxtDate.Appearance = Appearance8
        Me.uTxtDate.BackColor = System.Drawing.SystemColors.Window
        Me.uTxtDate.DateButtons.Add(DateButton1)
        Me.uTxtDate.Location = New System.Drawing.Point(47, 312)
        Me.uTxtDate.Name = "uTxtDate"
        Me.uTxtDate.NonAutoSizeHeight = 21
        Me.uTxtDate.Size = New System.Drawing.Size(98, 21)
        Me.uTxtDate.TabIndex = 298
        Me.uTxtDate.Value = New Date(2007, 6, 8, 0, 0, 0, 0)
        '
        'cmdPrint
        '
        Me.cmdPrint.Location = New System.Drawing.Point(491, 392)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(67, 23)
        Me.cmdPrint.TabIndex = 304
        Me.cmdPrint.Text = "Print"
        '
        'MatrixAssessmentFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(637, 421)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.uTxtDate)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.uTxtDescription)
        Me.Controls.Add(Me.cboAssessmentType)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.uLblScore)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cboMatrixScore)
        Me.Controls.Add(Me.lblHohInfoPage)
        Me.Controls.Add(Me.UltraLabel41)
        Me.Controls.Add(Me.UTxtNotes)
        Me.Controls.Add(Me.UltraLabel40)
        Me.Controls.Add(Me.grdLifeAreas)
        Me.Controls.Add(Me.cmdClose)
        Me.Name = "MatrixAssessmentFrm"
        Me.Text = "MatrixAssessment"
        Me.Controls.SetChildIndex(Me.cmdClose, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.Controls.SetChildIndex(Me.grdLifeAreas, 0)
        Me.Controls.SetChildIndex(Me.UltraLabel40, 0)
        Me.Controls.SetChildIndex(Me.UTxtNotes, 0)
        Me.Controls.SetChildIndex(Me.UltraLabel41, 0)
        Me.Controls.SetChildIndex(Me.lblHohInfoPage, 0)
        Me.Controls.SetChildIndex(Me.cboMatrixScore, 0)
        Me.Controls.SetChildIndex(Me.cmdSave, 0)
        Me.Controls.SetChildIndex(Me.uLblScore, 0)
        Me.Controls.SetChildIndex(Me.UltraLabel1, 0)
        Me.Controls.SetChildIndex(Me.UltraLabel2, 0)
        Me.Controls.SetChildIndex(Me.cboAssessmentType, 0)
        Me.Controls.SetChildIndex(Me.uTxtDescription, 0)
        Me.Controls.SetChildIndex(Me.UltraLabel3, 0)
        Me.Controls.SetChildIndex(Me.uTxtDate, 0)
        Me.Controls.SetChildIndex(Me.cmdPrint, 0)
        CType(Me.UTxtNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdLifeAreas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uTxtDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uTxtDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
