<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SendMessageFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents pnlBottom As System.Windows.Forms.Panel
    Friend WithEvents pnlFill As System.Windows.Forms.Panel
    Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdSend As Infragistics.Win.Misc.UltraButton
    Friend WithEvents chkAllAgencies As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cboAgencyKey As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents txtSubject As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtMessage As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtExpires As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pnlBottom = New System.Windows.Forms.Panel
        Me.cmdSend = New Infragistics.Win.Misc.UltraButton
        Me.cmdCancel = New Infragistics.Win.Misc.UltraButton
        Me.pnlFill = New System.Windows.Forms.Panel
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.txtExpires = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.txtMessage = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.txtSubject = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.cboAgencyKey = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.chkAllAgencies = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.pnlBottom.SuspendLayout()
        Me.pnlFill.SuspendLayout()
        CType(Me.txtExpires, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubject, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboAgencyKey, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlBottom
        '
        Me.pnlBottom.Controls.Add(Me.cmdSend)
        Me.pnlBottom.Controls.Add(Me.cmdCancel)
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 326)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(568, 32)
        Me.pnlBottom.TabIndex = 0
        '
        'cmdSend
        '
        Me.cmdSend.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSend.Location = New System.Drawing.Point(408, 0)
        Me.cmdSend.Name = "cmdSend"
        Me.cmdSend.TabIndex = 1
        Me.cmdSend.Text = "Send"
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Location = New System.Drawing.Point(488, 0)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.TabIndex = 0
        Me.cmdCancel.Text = "Cancel"
        '
        'pnlFill
        '
        Me.pnlFill.Controls.Add(Me.UltraLabel9)
        Me.pnlFill.Controls.Add(Me.UltraLabel8)
        Me.pnlFill.Controls.Add(Me.UltraLabel7)
        Me.pnlFill.Controls.Add(Me.UltraLabel6)
        Me.pnlFill.Controls.Add(Me.UltraLabel5)
        Me.pnlFill.Controls.Add(Me.txtExpires)
        Me.pnlFill.Controls.Add(Me.UltraLabel4)
        Me.pnlFill.Controls.Add(Me.txtMessage)
        Me.pnlFill.Controls.Add(Me.UltraLabel3)
        Me.pnlFill.Controls.Add(Me.UltraLabel2)
        Me.pnlFill.Controls.Add(Me.txtSubject)
        Me.pnlFill.Controls.Add(Me.UltraLabel1)
        Me.pnlFill.Controls.Add(Me.cboAgencyKey)
        Me.pnlFill.Controls.Add(Me.chkAllAgencies)
        Me.pnlFill.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlFill.Location = New System.Drawing.Point(0, 0)
        Me.pnlFill.Name = "pnlFill"
        Me.pnlFill.Size = New System.Drawing.Size(568, 326)
        Me.pnlFill.TabIndex = 1
        '
        'UltraLabel9
        '
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Bottom
        Me.UltraLabel9.Appearance = Appearance1
        Me.UltraLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel9.Location = New System.Drawing.Point(8, 32)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(16, 24)
        Me.UltraLabel9.TabIndex = 13
        Me.UltraLabel9.Text = "*"
        '
        'UltraLabel8
        '
        Appearance2.TextVAlign = Infragistics.Win.VAlign.Bottom
        Me.UltraLabel8.Appearance = Appearance2
        Me.UltraLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel8.Location = New System.Drawing.Point(8, 64)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(16, 24)
        Me.UltraLabel8.TabIndex = 12
        Me.UltraLabel8.Text = "*"
        '
        'UltraLabel7
        '
        Me.UltraLabel7.Location = New System.Drawing.Point(24, 64)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(536, 32)
        Me.UltraLabel7.TabIndex = 11
        Me.UltraLabel7.Text = "Only Agencies currently active within the RIAA program will be able to view these" & _
            " messages.  All agencies will not be active until the 2006 EAP season."
        '
        'UltraLabel6
        '
        Appearance3.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
        Appearance3.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.UltraLabel6.Appearance = Appearance3
        Me.UltraLabel6.Location = New System.Drawing.Point(8, 8)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(64, 21)
        Me.UltraLabel6.TabIndex = 10
        Me.UltraLabel6.Text = "Notes"
        '
        'UltraLabel5
        '
        Me.UltraLabel5.Location = New System.Drawing.Point(24, 32)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(536, 32)
        Me.UltraLabel5.TabIndex = 9
        Me.UltraLabel5.Text = "This message system allows for messages to be sent to a specific agency or statew" & _
            "ide.  Any messages posted here will be available to all users in the selected ag" & _
            "ency."
        '
        'txtExpires
        '
        Me.txtExpires.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtExpires.Location = New System.Drawing.Point(80, 288)
        Me.txtExpires.MaxDate = New Date(2076, 6, 7, 0, 0, 0, 0)
        Me.txtExpires.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.txtExpires.Name = "txtExpires"
        Me.txtExpires.Size = New System.Drawing.Size(96, 21)
        Me.txtExpires.TabIndex = 8
        '
        'UltraLabel4
        '
        Me.UltraLabel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Appearance4.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.UltraLabel4.Appearance = Appearance4
        Me.UltraLabel4.Location = New System.Drawing.Point(8, 288)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(64, 21)
        Me.UltraLabel4.TabIndex = 7
        Me.UltraLabel4.Text = "Expires:"
        '
        'txtMessage
        '
        Me.txtMessage.AcceptsReturn = True
        Me.txtMessage.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMessage.Location = New System.Drawing.Point(80, 152)
        Me.txtMessage.Multiline = True
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.Size = New System.Drawing.Size(480, 128)
        Me.txtMessage.TabIndex = 6
        '
        'UltraLabel3
        '
        Appearance5.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.UltraLabel3.Appearance = Appearance5
        Me.UltraLabel3.Location = New System.Drawing.Point(8, 152)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(64, 21)
        Me.UltraLabel3.TabIndex = 5
        Me.UltraLabel3.Text = "Message:"
        '
        'UltraLabel2
        '
        Appearance6.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.UltraLabel2.Appearance = Appearance6
        Me.UltraLabel2.Location = New System.Drawing.Point(8, 128)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(64, 21)
        Me.UltraLabel2.TabIndex = 4
        Me.UltraLabel2.Text = "Subject"
        '
        'txtSubject
        '
        Me.txtSubject.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSubject.Location = New System.Drawing.Point(80, 128)
        Me.txtSubject.MaxLength = 100
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.Size = New System.Drawing.Size(480, 21)
        Me.txtSubject.TabIndex = 3
        '
        'UltraLabel1
        '
        Appearance7.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.UltraLabel1.Appearance = Appearance7
        Me.UltraLabel1.Location = New System.Drawing.Point(8, 104)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(64, 21)
        Me.UltraLabel1.TabIndex = 2
        Me.UltraLabel1.Text = "To Agency:"
        '
        'cboAgencyKey
        '
        Me.cboAgencyKey.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboAgencyKey.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cboAgencyKey.DisplayMember = ""
        Me.cboAgencyKey.Location = New System.Drawing.Point(136, 104)
        Me.cboAgencyKey.Name = "cboAgencyKey"
        Me.cboAgencyKey.Size = New System.Drawing.Size(424, 21)
        Me.cboAgencyKey.TabIndex = 1
        Me.cboAgencyKey.ValueMember = ""
        '
        'chkAllAgencies
        '
        Me.chkAllAgencies.Location = New System.Drawing.Point(80, 104)
        Me.chkAllAgencies.Name = "chkAllAgencies"
        Me.chkAllAgencies.Size = New System.Drawing.Size(48, 21)
        Me.chkAllAgencies.TabIndex = 0
        Me.chkAllAgencies.Text = "All"
        '
        'SendMessageFrm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(568, 358)
        Me.Controls.Add(Me.pnlFill)
        Me.Controls.Add(Me.pnlBottom)
        Me.Name = "SendMessageFrm"
        Me.Text = "Send a Message"
        Me.pnlBottom.ResumeLayout(False)
        Me.pnlFill.ResumeLayout(False)
        CType(Me.txtExpires, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMessage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubject, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboAgencyKey, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
