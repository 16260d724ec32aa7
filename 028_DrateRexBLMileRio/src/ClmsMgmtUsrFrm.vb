Option Strict On
Option Explicit On

Partial Public Class ClmsMgmtUsrFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

#Region "   Member Variables    "
    ''' <summary>
    ''' The cast runs when the form is constructed and throws if the thread identity is not a
    ''' RIAAIdentity.
    ''' </summary>
    Private oUser As Security.RIAAIdentity = CType(System.Threading.Thread.CurrentPrincipal.Identity, DrateRex.BL.Security.RIAAIdentity)
#End Region
#Region "   Component Designer generated code   "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region
#Region "   Event Handlers  "
    Private Sub ClmsMgmtUsrFrm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.txtUsername.Select()
    End Sub
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' The service is called only when both boxes hold text; the form closes either way.
        If Me.txtUsername.Text <> "" AndAlso Me.txtPassword.Text <> "" Then
            DrateRex.BL.CymeNia.RIAAWServiceProxy.ADMS_AuthorizeUser(Me.txtUsername.Text, Me.txtPassword.Text)
        End If
        Me.Close()
    End Sub

#End Region
End Class
