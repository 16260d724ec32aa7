Imports System.Data.SqlClient
Imports System.ComponentModel
''' <summary>
''' Login dialog. On load it fetches the user rows from the identity it was given. Each OK press
''' checks the typed name and encrypted password against those rows. The outcome is exposed through
''' Login, GoodDR and Cancel once the form hides itself.
''' </summary>
Friend Class RIAALoginForm

    ''' <summary>
    ''' Identity passed to the constructor; it supplies both the user data set and the password
    ''' encryption.
    ''' </summary>
    Private _oMyIdentity As RIAAIdentity
    ''' <summary>
    ''' Filled in Load; if OK ran without it, the Select call would throw and the catch block would
    ''' show the message.
    ''' </summary>
    Private oUserDS As DataSet
    ''' <summary>
    ''' Counts the counted OK presses for the life of the form; the third failure hides the form
    ''' instead of allowing another try.
    ''' </summary>
    Private _nLoginAttempt As Integer = 0
    Private _sHelpFile As String = ""
    Private _sHelpKeyword As String = "Starting RIAA.htm"

    Public Property HelpKeyword() As String
        Get
            Return _sHelpKeyword
        End Get
        Set(ByVal Value As String)
            _sHelpKeyword = Value
        End Set
    End Property

    Sub New(ByRef myIdentity As RIAAIdentity)
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        _oMyIdentity = myIdentity

        ' Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' True only after a successful OK; each failed attempt resets it to False.
    ''' </summary>
    Private _bLogin As Boolean
    Public ReadOnly Property Login() As Boolean
        Get
            Return _bLogin
        End Get
    End Property
    ''' <summary>
    ''' The matched user row, or Nothing unless the last attempt succeeded.
    ''' </summary>
    Private _oGoodDR As DataRow
    Public ReadOnly Property GoodDR() As DataRow
        Get
            Return _oGoodDR
        End Get
    End Property

    ''' <summary>
    ''' Set only by the Cancel button, so a caller can tell a user cancel from the form hiding after
    ''' three failures.
    ''' </summary>
    Private _bCancel As Boolean = False
    Public ReadOnly Property Cancel() As Boolean
        Get
            Return _bCancel
        End Get
    End Property

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        OK()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        _bCancel = True
        ' Hide rather than Close keeps the form object and its result properties readable.
        Me.Hide()
    End Sub

    Private Sub OK()

        Dim bLoginOK As Boolean
        Dim oUserDR As DataRow
        Dim oGoodDR As DataRow = Nothing
        Dim oUserDRs() As DataRow
        Dim sUserName As String
        Dim sPWDEncrypt As String
        Dim sPWD As String

        Try
            sUserName = txtUserName.Text
            sPWD = txtPassword.Text
            ' dont store encrypted password
            sPWDEncrypt = _oMyIdentity.EncryptPassword(sPWD)
            ' See if password matches
            oUserDRs = oUserDS.Tables(0).Select("Login = '" & Replace(sUserName, "'", "''") & "'")
            For Each oUserDR In oUserDRs
                ' A row is rejected if Active, IsEAPUser or PWD is null, if either flag is false,
                ' or if PWD differs from the encrypted password; the empty Then branch skips it,
                ' and the first row that passes wins.
                If IsDBNull(oUserDR("Active")) OrElse IsDBNull(oUserDR("IsEAPUser")) _
                            OrElse IsDBNull(oUserDR("PWD")) _
                            OrElse Not CBool(oUserDR("Active")) _
                            OrElse Not CBool(oUserDR("IsEAPUser")) _
                            OrElse Not oUserDR("PWD") = sPWDEncrypt Then
                Else
                    bLoginOK = True
                    oGoodDR = oUserDR
                    Exit For
                End If
            Next
            ' Counted for success and failure alike, but not when an exception is thrown earlier
            ' in the Try block.
            _nLoginAttempt += 1

            If bLoginOK Then
                _oGoodDR = oGoodDR
                _bLogin = True
                Me.Hide()
                Exit Sub
            Else
                _bLogin = False
                _oGoodDR = Nothing
            End If
            ' On the third failure the count reaches 3, so the form hides with Login False and
            ' Cancel False.
            If _nLoginAttempt >= 3 Then
                Me.Hide()
            Else
                ' Clears only the password and selects the user name so it can be retyped quickly.
                txtPassword.Text = ""
                txtUserName.SelectAll()
                txtUserName.Focus()
                lblInvalid.Visible = True
            End If
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, Me.Text, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub RIAALoginForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' start login process
        ' start clean

        If TypeOf System.Threading.Thread.CurrentPrincipal.Identity Is RIAAIdentity Then
            Dim oIdentity As RIAAIdentity = System.Threading.Thread.CurrentPrincipal.Identity
            ' The help path is the application path joined to the identity's "helpfilename" value;
            ' it stays empty if the thread identity is not a RIAAIdentity.
            _sHelpFile = Normetra.Utils.FileSystem.ApplicationPath & oIdentity("helpfilename")
        End If
        oUserDS = _oMyIdentity.GetUserData()
        lblInvalid.Visible = False
    End Sub

    Private Sub txtUserName_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUserName.ValueChanged
        ' Any edit to either field hides the invalid-login message.
        lblInvalid.Visible = False
    End Sub

    Private Sub txtPassword_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPassword.ValueChanged
        lblInvalid.Visible = False
    End Sub

    Private Sub RIAALoginForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.F1 Then
            Help.ShowHelp(Me, _sHelpFile, _sHelpKeyword)
        End If
    End Sub

End Class
