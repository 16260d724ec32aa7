Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.Security
Imports RIAAUser

''' <summary>
''' Add/Maintain Users: the users of the acting agency (with the "-- Add A User --" row when more
''' active users are allowed), their details, password and security roles, saved one user at a
''' time through UserSupport.
''' </summary>
Public Class MaintainUsersFrm
    Inherits RIAAFormBase

    Private WithEvents _oUsers As UserSupport
    Private WithEvents _oUsersCM As CurrencyManager
    Private bIsLoading As Boolean
    Private WithEvents oUser As RIAAIdentity = CType(System.Threading.Thread.CurrentPrincipal.Identity, RIAAIdentity)

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        _oUsers = New UserSupport
        ' Inactive users are listed too, so that one can be made active again.
        _oUsers.ActiveOnly = False
        _oUsers.LoadExisting(True)

    End Sub

    Private Sub MaintainUsersFrm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Working()
            Dim oRole As UserSupport.SecurityRole
            For Each oRole In _oUsers.Roles
                Me.clbRoles.Items.Add(oRole.RoleDescription)
            Next
            ' Only users with edit rights change the active flag and the roles.
            Me.chkActive.Enabled = _oUsers.CanEdit
            Me.clbRoles.Enabled = _oUsers.CanEdit
            BindTheFields()
        Catch ex As Exception
            Dim _oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub

    Private Sub BindTheFields()
        Me.BindField(Me.chkIsDirty, "Checked", _oUsers, "IsDirty")
        ' The users file also holds the state users (for the login): only the acting agency's are listed.
        For i As Integer = _oUsers.Users.Count To 1 Step -1
            If CType(_oUsers.Users(i), RIAAUser.User).AgencyKey <> oUser.ActAsAgencyKey Then _oUsers.Users.Remove(i)
        Next

        Me.lbUsers.DataSource = _oUsers.Users
        Me.lbUsers.DisplayMember = "FullName"
        _oUsersCM = CType(BindingContext(_oUsers.Users), CurrencyManager)

        Me.BindField(Me.txtFirstName, "Text", _oUsers.Users, "FirstName")
        Me.BindField(Me.txtLastName, "Text", _oUsers.Users, "LastName")
        Me.BindField(Me.txtInitials, "Text", _oUsers.Users, "Initials")
        Me.BindField(Me.txtLogin, "Text", _oUsers.Users, "Login")
        Me.BindField(Me.txtEmail, "Text", _oUsers.Users, "Email")
        Me.BindField(Me.chkActive, "Checked", _oUsers.Users, "IsActive")
        Me.BindField(Me.chkIsEAPUser, "Checked", _oUsers.Users, "IsEAPUser")
        Me.BindField(Me.chkOnlySingleLocation, "Checked", _oUsers.Users, "OnlySingleLocation")
        ShowCurrentUser()
    End Sub

    Private Function CurrentUser() As RIAAUser.User
        If _oUsersCM Is Nothing OrElse _oUsersCM.Count = 0 Then Return Nothing
        Return CType(_oUsersCM.Current, RIAAUser.User)
    End Function

    ''' <summary>
    ''' Ticks the roles the current user holds (the Roles column is a comma list of role codes) and
    ''' clears the password boxes.
    ''' </summary>
    Private Sub ShowCurrentUser()
        Dim oCurrent As RIAAUser.User = CurrentUser()
        Dim sRoles() As String = New String() {}
        If oCurrent IsNot Nothing Then sRoles = oCurrent.Roles.Split(","c)
        bIsLoading = True
        For i As Integer = 0 To Me.clbRoles.Items.Count - 1
            Dim oRole As UserSupport.SecurityRole = _oUsers.Roles(i + 1)
            Me.clbRoles.SetItemChecked(i, Array.IndexOf(sRoles, oRole.RoleCode) >= 0)
        Next
        bIsLoading = False
        Me.txtNewPWD.Text = ""
        Me.txtConfirmPWD.Text = ""
    End Sub

    Private Sub _oUsersCM_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _oUsersCM.CurrentChanged
        ShowCurrentUser()
    End Sub

    Private Sub clbRoles_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles clbRoles.ItemCheck
        If bIsLoading Then Exit Sub
        Dim oCurrent As RIAAUser.User = CurrentUser()
        If oCurrent Is Nothing Then Exit Sub
        ' ItemCheck comes before the item changes, so the new state of this item is taken from e.
        Dim sCodes As New List(Of String)
        For i As Integer = 0 To Me.clbRoles.Items.Count - 1
            Dim bChecked As Boolean = Me.clbRoles.GetItemChecked(i)
            If i = e.Index Then bChecked = (e.NewValue = CheckState.Checked)
            If bChecked Then sCodes.Add(CType(_oUsers.Roles(i + 1), UserSupport.SecurityRole).RoleCode)
        Next
        oCurrent.Roles = String.Join(",", sCodes.ToArray())
        oCurrent.RolesChanged = True
    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Try
            Working()
            Me.Validate()
            Dim oCurrent As RIAAUser.User = CurrentUser()
            If oCurrent Is Nothing OrElse (_oUsers.IsClean AndAlso Me.txtNewPWD.Text = "") Then
                Me.Close()
                Exit Sub
            End If

            If Me.txtNewPWD.Text <> "" Then
                If Me.txtNewPWD.Text <> Me.txtConfirmPWD.Text Then
                    MessageBox.Show("The new password and its confirmation do not match.", "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
                oCurrent.NewPWD = Me.txtNewPWD.Text
                oCurrent.ConfirmPWD = Me.txtConfirmPWD.Text
                oCurrent.PWD = Me.txtNewPWD.Text
            End If

            Dim oRow As DataRow = oCurrent.MyRow
            Dim bCompleted As Boolean = False
            Dim bNewUser As Boolean = False
            _oUsers.Save(oRow, bCompleted, bNewUser)
            ' A new user makes UserSupport read the users back, so the list is bound again.
            If bNewUser Then BindTheFields() Else ShowCurrentUser()
        Catch ex As Exception
            Dim _oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub _oUsers_IsDirtyChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _oUsers.IsDirtyChanged
        ' UserSupport saves one user at a time, so the list is locked while the current user has
        ' unsaved changes.
        Me.lbUsers.Enabled = _oUsers.IsClean
        If _oUsers.IsDirty Then
            Me.cmdOK.Text = "Save"
        Else
            Me.cmdOK.Text = "OK"
        End If
    End Sub

End Class
