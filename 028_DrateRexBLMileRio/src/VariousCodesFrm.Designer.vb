<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VariousCodesFrm
	Inherits Global.DrateRex.BL.WelleFen.RIAAFormBase

	'Form overrides dispose to clean up the component list.
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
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
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(VariousCodesFrm))
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.txtCodeSequence = New System.Windows.Forms.TextBox
		Me.txtCodeDescription = New System.Windows.Forms.TextBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.lbCategoryCodes = New System.Windows.Forms.ListBox
		Me.lbCodes = New System.Windows.Forms.ListBox
		Me.cmdOK = New Infragistics.Win.Misc.UltraButton
		Me.cmdCancel = New Infragistics.Win.Misc.UltraButton
		Me.SuspendLayout()
		'
		'chkIsDirty
		'
		Me.chkIsDirty.Name = "chkIsDirty"
		'
		'Label1
		'
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(336, 8)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(48, 16)
		Me.Label1.TabIndex = 29
		Me.Label1.Text = "Code:"
		'
		'Label3
		'
		Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.Location = New System.Drawing.Point(336, 136)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(88, 16)
		Me.Label3.TabIndex = 30
		Me.Label3.Text = "Description:"
		'
		'Label4
		'
		Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.Location = New System.Drawing.Point(336, 160)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(80, 16)
		Me.Label4.TabIndex = 31
		Me.Label4.Text = "Sequence:"
		'
		'txtCodeSequence
		'
		Me.txtCodeSequence.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCodeSequence.Location = New System.Drawing.Point(464, 152)
		Me.txtCodeSequence.Name = "txtCodeSequence"
		Me.txtCodeSequence.TabIndex = 32
		Me.txtCodeSequence.Text = ""
		'
		'txtCodeDescription
		'
		Me.txtCodeDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCodeDescription.Location = New System.Drawing.Point(464, 128)
		Me.txtCodeDescription.Name = "txtCodeDescription"
		Me.txtCodeDescription.Size = New System.Drawing.Size(224, 23)
		Me.txtCodeDescription.TabIndex = 33
		Me.txtCodeDescription.Text = ""
		'
		'Label2
		'
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.Location = New System.Drawing.Point(16, 8)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(96, 16)
		Me.Label2.TabIndex = 87
		Me.Label2.Text = "Code Type:"
		'
		'lbCategoryCodes
		'
		Me.lbCategoryCodes.Location = New System.Drawing.Point(16, 32)
		Me.lbCategoryCodes.Name = "lbCategoryCodes"
		Me.lbCategoryCodes.Size = New System.Drawing.Size(312, 95)
		Me.lbCategoryCodes.TabIndex = 88
		'
		'lbCodes
		'
		Me.lbCodes.Location = New System.Drawing.Point(336, 32)
		Me.lbCodes.Name = "lbCodes"
		Me.lbCodes.Size = New System.Drawing.Size(352, 82)
		Me.lbCodes.TabIndex = 89
		'
		'cmdOK
		'
		Me.cmdOK.Location = New System.Drawing.Point(16, 144)
		Me.cmdOK.Name = "cmdOK"
		Me.cmdOK.TabIndex = 90
		Me.cmdOK.Text = "OK"
		'
		'cmdCancel
		'
		Me.cmdCancel.Location = New System.Drawing.Point(104, 144)
		Me.cmdCancel.Name = "cmdCancel"
		Me.cmdCancel.TabIndex = 91
		Me.cmdCancel.Text = "Cancel"
		Me.cmdCancel.Visible = False
		'
		'VariousCodesFrm
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(696, 190)
		Me.Controls.Add(Me.cmdCancel)
		Me.Controls.Add(Me.cmdOK)
		Me.Controls.Add(Me.lbCodes)
		Me.Controls.Add(Me.lbCategoryCodes)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.txtCodeDescription)
		Me.Controls.Add(Me.txtCodeSequence)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label1)
		Me.HelpKeyword = "Various Codes.htm"
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.Name = "VariousCodesFrm"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Various Codes"
		Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
		Me.Controls.SetChildIndex(Me.Label1, 0)
		Me.Controls.SetChildIndex(Me.Label3, 0)
		Me.Controls.SetChildIndex(Me.Label4, 0)
		Me.Controls.SetChildIndex(Me.txtCodeSequence, 0)
		Me.Controls.SetChildIndex(Me.txtCodeDescription, 0)
		Me.Controls.SetChildIndex(Me.Label2, 0)
		Me.Controls.SetChildIndex(Me.lbCategoryCodes, 0)
		Me.Controls.SetChildIndex(Me.lbCodes, 0)
		Me.Controls.SetChildIndex(Me.cmdOK, 0)
		Me.Controls.SetChildIndex(Me.cmdCancel, 0)
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents txtCodeSequence As System.Windows.Forms.TextBox
	Friend WithEvents txtCodeDescription As System.Windows.Forms.TextBox
	Friend WithEvents lbCategoryCodes As System.Windows.Forms.ListBox
	Friend WithEvents lbCodes As System.Windows.Forms.ListBox
	Friend WithEvents cmdOK As Infragistics.Win.Misc.UltraButton
	Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton
End Class
