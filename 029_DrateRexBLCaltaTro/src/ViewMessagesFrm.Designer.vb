<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ViewMessagesFrm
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

    Friend WithEvents pnlAll As System.Windows.Forms.Panel
    Friend WithEvents pnlBottom As System.Windows.Forms.Panel
    Friend WithEvents pnlMiddle As System.Windows.Forms.Panel
    Friend WithEvents grdMessages As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents lblFrom As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtFrom As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtSubject As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblSubject As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblMessage As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtMessageText As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents cmdClose As Infragistics.Win.Misc.UltraButton
    Friend WithEvents pnlButton As System.Windows.Forms.Panel
    Friend WithEvents pnlDetails As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents optView As Infragistics.Win.UltraWinEditors.UltraOptionSet

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Me.pnlAll = New System.Windows.Forms.Panel
        Me.pnlMiddle = New System.Windows.Forms.Panel
        Me.grdMessages = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.pnlBottom = New System.Windows.Forms.Panel
        Me.pnlDetails = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblMessage = New Infragistics.Win.Misc.UltraLabel
        Me.txtSubject = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblSubject = New Infragistics.Win.Misc.UltraLabel
        Me.txtFrom = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblFrom = New Infragistics.Win.Misc.UltraLabel
        Me.txtMessageText = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.pnlButton = New System.Windows.Forms.Panel
        Me.optView = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.cmdClose = New Infragistics.Win.Misc.UltraButton
        Me.pnlAll.SuspendLayout()
        Me.pnlMiddle.SuspendLayout()
        CType(Me.grdMessages, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBottom.SuspendLayout()
        Me.pnlDetails.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.txtSubject, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMessageText, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlButton.SuspendLayout()
        CType(Me.optView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkIsDirty
        '
        Me.chkIsDirty.Name = "chkIsDirty"
        '
        'pnlAll
        '
        Me.pnlAll.Controls.Add(Me.pnlMiddle)
        Me.pnlAll.Controls.Add(Me.pnlBottom)
        Me.pnlAll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlAll.Location = New System.Drawing.Point(0, 0)
        Me.pnlAll.Name = "pnlAll"
        Me.pnlAll.Size = New System.Drawing.Size(576, 462)
        Me.pnlAll.TabIndex = 0
        '
        'pnlMiddle
        '
        Me.pnlMiddle.Controls.Add(Me.grdMessages)
        Me.pnlMiddle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMiddle.DockPadding.All = 4
        Me.pnlMiddle.Location = New System.Drawing.Point(0, 0)
        Me.pnlMiddle.Name = "pnlMiddle"
        Me.pnlMiddle.Size = New System.Drawing.Size(576, 198)
        Me.pnlMiddle.TabIndex = 0
        '
        'grdMessages
        '
        Me.grdMessages.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdMessages.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdMessages.Location = New System.Drawing.Point(4, 4)
        Me.grdMessages.Name = "grdMessages"
        Me.grdMessages.Size = New System.Drawing.Size(568, 190)
        Me.grdMessages.TabIndex = 0
        '
        'pnlBottom
        '
        Me.pnlBottom.Controls.Add(Me.pnlDetails)
        Me.pnlBottom.Controls.Add(Me.pnlButton)
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 198)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(576, 264)
        Me.pnlBottom.TabIndex = 2
        '
        'pnlDetails
        '
        Me.pnlDetails.Controls.Add(Me.GroupBox1)
        Me.pnlDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDetails.DockPadding.All = 4
        Me.pnlDetails.Location = New System.Drawing.Point(0, 0)
        Me.pnlDetails.Name = "pnlDetails"
        Me.pnlDetails.Size = New System.Drawing.Size(576, 232)
        Me.pnlDetails.TabIndex = 8
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblMessage)
        Me.GroupBox1.Controls.Add(Me.txtSubject)
        Me.GroupBox1.Controls.Add(Me.lblSubject)
        Me.GroupBox1.Controls.Add(Me.txtFrom)
        Me.GroupBox1.Controls.Add(Me.lblFrom)
        Me.GroupBox1.Controls.Add(Me.txtMessageText)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(568, 224)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        '
        'lblMessage
        '
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblMessage.Appearance = Appearance1
        Me.lblMessage.Location = New System.Drawing.Point(8, 64)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(56, 23)
        Me.lblMessage.TabIndex = 4
        Me.lblMessage.Text = "Message:"
        '
        'txtSubject
        '
        Me.txtSubject.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance26.BackColorDisabled = System.Drawing.Color.White
        Appearance26.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtSubject.Appearance = Appearance26
        Me.txtSubject.Enabled = False
        Me.txtSubject.Location = New System.Drawing.Point(64, 40)
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.Size = New System.Drawing.Size(496, 21)
        Me.txtSubject.TabIndex = 3
        Me.txtSubject.TabStop = False
        '
        'lblSubject
        '
        Appearance27.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblSubject.Appearance = Appearance27
        Me.lblSubject.Location = New System.Drawing.Point(8, 40)
        Me.lblSubject.Name = "lblSubject"
        Me.lblSubject.Size = New System.Drawing.Size(56, 23)
        Me.lblSubject.TabIndex = 2
        Me.lblSubject.Text = "Subject:"
        '
        'txtFrom
        '
        Appearance28.BackColorDisabled = System.Drawing.Color.White
        Appearance28.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtFrom.Appearance = Appearance28
        Me.txtFrom.Enabled = False
        Me.txtFrom.Location = New System.Drawing.Point(64, 16)
        Me.txtFrom.Name = "txtFrom"
        Me.txtFrom.Size = New System.Drawing.Size(248, 21)
        Me.txtFrom.TabIndex = 1
        Me.txtFrom.TabStop = False
        '
        'lblFrom
        '
        Appearance29.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblFrom.Appearance = Appearance29
        Me.lblFrom.Location = New System.Drawing.Point(8, 16)
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Size = New System.Drawing.Size(56, 23)
        Me.lblFrom.TabIndex = 0
        Me.lblFrom.Text = "From:"
        '
        'txtMessageText
        '
        Me.txtMessageText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Appearance30.BackColorDisabled = System.Drawing.Color.White
        Appearance30.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtMessageText.Appearance = Appearance30
        Me.txtMessageText.Location = New System.Drawing.Point(64, 64)
        Me.txtMessageText.Multiline = True
        Me.txtMessageText.Name = "txtMessageText"
        Me.txtMessageText.ReadOnly = True
        Me.txtMessageText.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMessageText.Size = New System.Drawing.Size(496, 152)
        Me.txtMessageText.TabIndex = 5
        Me.txtMessageText.TabStop = False
        '
        'pnlButton
        '
        Me.pnlButton.Controls.Add(Me.optView)
        Me.pnlButton.Controls.Add(Me.cmdClose)
        Me.pnlButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButton.Location = New System.Drawing.Point(0, 232)
        Me.pnlButton.Name = "pnlButton"
        Me.pnlButton.Size = New System.Drawing.Size(576, 32)
        Me.pnlButton.TabIndex = 7
        '
        'optView
        '
        Me.optView.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.optView.ItemAppearance = Appearance31
        ValueListItem3.DataValue = "Default Item"
        ValueListItem3.DisplayText = "Show All Messages"
        ValueListItem4.DataValue = "ValueListItem1"
        ValueListItem4.DisplayText = "Show Active Messages"
        Me.optView.Items.Add(ValueListItem3)
        Me.optView.Items.Add(ValueListItem4)
        Me.optView.Location = New System.Drawing.Point(8, 8)
        Me.optView.Name = "optView"
        Me.optView.Size = New System.Drawing.Size(264, 24)
        Me.optView.TabIndex = 7
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.Location = New System.Drawing.Point(480, 0)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(88, 23)
        Me.cmdClose.TabIndex = 6
        Me.cmdClose.Text = "&Close"
        '
        'ViewMessagesFrm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(576, 462)
        Me.Controls.Add(Me.pnlAll)
        Me.Name = "ViewMessagesFrm"
        Me.Text = "Messages"
        Me.Controls.SetChildIndex(Me.pnlAll, 0)
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.pnlAll.ResumeLayout(False)
        Me.pnlMiddle.ResumeLayout(False)
        CType(Me.grdMessages, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBottom.ResumeLayout(False)
        Me.pnlDetails.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.txtSubject, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMessageText, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlButton.ResumeLayout(False)
        CType(Me.optView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
