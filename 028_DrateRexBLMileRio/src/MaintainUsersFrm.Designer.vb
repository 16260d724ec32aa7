<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MaintainUsersFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbUsers As System.Windows.Forms.ListBox
    Friend WithEvents lblFirstName As System.Windows.Forms.Label
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents lblLastName As System.Windows.Forms.Label
    Friend WithEvents txtLastName As System.Windows.Forms.TextBox
    Friend WithEvents lblInitials As System.Windows.Forms.Label
    Friend WithEvents txtInitials As System.Windows.Forms.TextBox
    Friend WithEvents lblLogin As System.Windows.Forms.Label
    Friend WithEvents txtLogin As System.Windows.Forms.TextBox
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents lblNewPWD As System.Windows.Forms.Label
    Friend WithEvents txtNewPWD As System.Windows.Forms.TextBox
    Friend WithEvents lblConfirmPWD As System.Windows.Forms.Label
    Friend WithEvents txtConfirmPWD As System.Windows.Forms.TextBox
    Friend WithEvents chkActive As System.Windows.Forms.CheckBox
    Friend WithEvents chkIsEAPUser As System.Windows.Forms.CheckBox
    Friend WithEvents chkOnlySingleLocation As System.Windows.Forms.CheckBox
    Friend WithEvents lblRoles As System.Windows.Forms.Label
    Friend WithEvents clbRoles As System.Windows.Forms.CheckedListBox
    Friend WithEvents cmdCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmdOK As Infragistics.Win.Misc.UltraButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MaintainUsersFrm))
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbUsers = New System.Windows.Forms.ListBox
        Me.lblFirstName = New System.Windows.Forms.Label
        Me.txtFirstName = New System.Windows.Forms.TextBox
        Me.lblLastName = New System.Windows.Forms.Label
        Me.txtLastName = New System.Windows.Forms.TextBox
        Me.lblInitials = New System.Windows.Forms.Label
        Me.txtInitials = New System.Windows.Forms.TextBox
        Me.lblLogin = New System.Windows.Forms.Label
        Me.txtLogin = New System.Windows.Forms.TextBox
        Me.lblEmail = New System.Windows.Forms.Label
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.lblNewPWD = New System.Windows.Forms.Label
        Me.txtNewPWD = New System.Windows.Forms.TextBox
        Me.lblConfirmPWD = New System.Windows.Forms.Label
        Me.txtConfirmPWD = New System.Windows.Forms.TextBox
        Me.chkActive = New System.Windows.Forms.CheckBox
        Me.chkIsEAPUser = New System.Windows.Forms.CheckBox
        Me.chkOnlySingleLocation = New System.Windows.Forms.CheckBox
        Me.lblRoles = New System.Windows.Forms.Label
        Me.clbRoles = New System.Windows.Forms.CheckedListBox
        Me.cmdCancel = New Infragistics.Win.Misc.UltraButton
        Me.cmdOK = New Infragistics.Win.Misc.UltraButton
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(496, 32)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Select a user, or -- Add A User --, and enter the details."
        '
        'lbUsers
        '
        Me.lbUsers.Location = New System.Drawing.Point(16, 48)
        Me.lbUsers.Name = "lbUsers"
        Me.lbUsers.Size = New System.Drawing.Size(168, 420)
        Me.lbUsers.TabIndex = 2
        '
        'lblFirstName
        '
        Me.lblFirstName.Location = New System.Drawing.Point(200, 51)
        Me.lblFirstName.Name = "lblFirstName"
        Me.lblFirstName.Size = New System.Drawing.Size(100, 16)
        Me.lblFirstName.TabIndex = 10
        Me.lblFirstName.Text = "First Name"
        '
        'txtFirstName
        '
        Me.txtFirstName.Location = New System.Drawing.Point(304, 48)
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(200, 20)
        Me.txtFirstName.TabIndex = 11
        '
        'lblLastName
        '
        Me.lblLastName.Location = New System.Drawing.Point(200, 79)
        Me.lblLastName.Name = "lblLastName"
        Me.lblLastName.Size = New System.Drawing.Size(100, 16)
        Me.lblLastName.TabIndex = 12
        Me.lblLastName.Text = "Last Name"
        '
        'txtLastName
        '
        Me.txtLastName.Location = New System.Drawing.Point(304, 76)
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Size = New System.Drawing.Size(200, 20)
        Me.txtLastName.TabIndex = 13
        '
        'lblInitials
        '
        Me.lblInitials.Location = New System.Drawing.Point(200, 107)
        Me.lblInitials.Name = "lblInitials"
        Me.lblInitials.Size = New System.Drawing.Size(100, 16)
        Me.lblInitials.TabIndex = 14
        Me.lblInitials.Text = "Initials"
        '
        'txtInitials
        '
        Me.txtInitials.Location = New System.Drawing.Point(304, 104)
        Me.txtInitials.Name = "txtInitials"
        Me.txtInitials.Size = New System.Drawing.Size(200, 20)
        Me.txtInitials.TabIndex = 15
        '
        'lblLogin
        '
        Me.lblLogin.Location = New System.Drawing.Point(200, 135)
        Me.lblLogin.Name = "lblLogin"
        Me.lblLogin.Size = New System.Drawing.Size(100, 16)
        Me.lblLogin.TabIndex = 16
        Me.lblLogin.Text = "Login"
        '
        'txtLogin
        '
        Me.txtLogin.Location = New System.Drawing.Point(304, 132)
        Me.txtLogin.Name = "txtLogin"
        Me.txtLogin.Size = New System.Drawing.Size(200, 20)
        Me.txtLogin.TabIndex = 17
        '
        'lblEmail
        '
        Me.lblEmail.Location = New System.Drawing.Point(200, 163)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(100, 16)
        Me.lblEmail.TabIndex = 18
        Me.lblEmail.Text = "Email"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(304, 160)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(200, 20)
        Me.txtEmail.TabIndex = 19
        '
        'lblNewPWD
        '
        Me.lblNewPWD.Location = New System.Drawing.Point(200, 191)
        Me.lblNewPWD.Name = "lblNewPWD"
        Me.lblNewPWD.Size = New System.Drawing.Size(100, 16)
        Me.lblNewPWD.TabIndex = 20
        Me.lblNewPWD.Text = "New Password"
        '
        'txtNewPWD
        '
        Me.txtNewPWD.Location = New System.Drawing.Point(304, 188)
        Me.txtNewPWD.Name = "txtNewPWD"
        Me.txtNewPWD.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtNewPWD.Size = New System.Drawing.Size(200, 20)
        Me.txtNewPWD.TabIndex = 21
        '
        'lblConfirmPWD
        '
        Me.lblConfirmPWD.Location = New System.Drawing.Point(200, 219)
        Me.lblConfirmPWD.Name = "lblConfirmPWD"
        Me.lblConfirmPWD.Size = New System.Drawing.Size(100, 16)
        Me.lblConfirmPWD.TabIndex = 22
        Me.lblConfirmPWD.Text = "Confirm Password"
        '
        'txtConfirmPWD
        '
        Me.txtConfirmPWD.Location = New System.Drawing.Point(304, 216)
        Me.txtConfirmPWD.Name = "txtConfirmPWD"
        Me.txtConfirmPWD.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtConfirmPWD.Size = New System.Drawing.Size(200, 20)
        Me.txtConfirmPWD.TabIndex = 23
        '
        'chkActive
        '
        Me.chkActive.Location = New System.Drawing.Point(304, 244)
        Me.chkActive.Name = "chkActive"
        Me.chkActive.Size = New System.Drawing.Size(200, 20)
        Me.chkActive.TabIndex = 24
        Me.chkActive.Text = "Active"
        '
        'chkIsEAPUser
        '
        Me.chkIsEAPUser.Location = New System.Drawing.Point(304, 266)
        Me.chkIsEAPUser.Name = "chkIsEAPUser"
        Me.chkIsEAPUser.Size = New System.Drawing.Size(200, 20)
        Me.chkIsEAPUser.TabIndex = 25
        Me.chkIsEAPUser.Text = "EAP User"
        '
        'chkOnlySingleLocation
        '
        Me.chkOnlySingleLocation.Location = New System.Drawing.Point(304, 288)
        Me.chkOnlySingleLocation.Name = "chkOnlySingleLocation"
        Me.chkOnlySingleLocation.Size = New System.Drawing.Size(200, 20)
        Me.chkOnlySingleLocation.TabIndex = 26
        Me.chkOnlySingleLocation.Text = "Only Single Location"
        '
        'lblRoles
        '
        Me.lblRoles.Location = New System.Drawing.Point(200, 316)
        Me.lblRoles.Name = "lblRoles"
        Me.lblRoles.Size = New System.Drawing.Size(100, 16)
        Me.lblRoles.TabIndex = 27
        Me.lblRoles.Text = "Roles"
        '
        'clbRoles
        '
        Me.clbRoles.CheckOnClick = True
        Me.clbRoles.Location = New System.Drawing.Point(304, 316)
        Me.clbRoles.Name = "clbRoles"
        Me.clbRoles.Size = New System.Drawing.Size(200, 154)
        Me.clbRoles.TabIndex = 28
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(96, 484)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 30
        Me.cmdCancel.Text = "Cancel"
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(16, 484)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 23)
        Me.cmdOK.TabIndex = 29
        Me.cmdOK.Text = "OK"
        '
        'MaintainUsersFrm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(520, 520)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbUsers)
        Me.Controls.Add(Me.lblFirstName)
        Me.Controls.Add(Me.txtFirstName)
        Me.Controls.Add(Me.lblLastName)
        Me.Controls.Add(Me.txtLastName)
        Me.Controls.Add(Me.lblInitials)
        Me.Controls.Add(Me.txtInitials)
        Me.Controls.Add(Me.lblLogin)
        Me.Controls.Add(Me.txtLogin)
        Me.Controls.Add(Me.lblEmail)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.lblNewPWD)
        Me.Controls.Add(Me.txtNewPWD)
        Me.Controls.Add(Me.lblConfirmPWD)
        Me.Controls.Add(Me.txtConfirmPWD)
        Me.Controls.Add(Me.chkActive)
        Me.Controls.Add(Me.chkIsEAPUser)
        Me.Controls.Add(Me.chkOnlySingleLocation)
        Me.Controls.Add(Me.lblRoles)
        Me.Controls.Add(Me.clbRoles)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.HelpKeyword = "Maintain Users.htm"
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "MaintainUsersFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add/Maintain Users"
        Me.Controls.SetChildIndex(Me.chkIsDirty, 0)
        Me.ResumeLayout(False)

    End Sub

End Class
