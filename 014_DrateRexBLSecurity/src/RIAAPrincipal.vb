Imports System.Threading
Imports System.Security.Principal
Imports System.Data.SqlClient

''' <summary>
''' Principal that installs itself as the current thread principal when constructed, and forwards
''' role and function checks to its RIAAIdentity.
''' </summary>
Public Class RIAAPrincipal
    Implements System.Security.Principal.IPrincipal

    Private _oIdentity As RIAAIdentity

    Public ReadOnly Property Identity() As IIdentity Implements System.Security.Principal.IPrincipal.Identity
        Get
            Return _oIdentity
        End Get
    End Property

    Public Function IsInRole(ByVal role As String) As Boolean Implements System.Security.Principal.IPrincipal.IsInRole
        Return _oIdentity.IsInRole(role)
    End Function

    Public Shared Sub Start()
        Dim oRIAAIdentity As RIAAIdentity = Nothing
        ' Constructing is the whole effect: the constructor registers the instance as thread
        ' principal and, since no user is passed, loads the identity itself.
        Dim oRIAAPrincipal As New RIAAPrincipal(oRIAAIdentity)
    End Sub

    Public Shared Sub Start(ByRef oUser As RIAAIdentity)
        Dim oRIAAPrincipal As New RIAAPrincipal(oUser)
    End Sub

    Public Shared Sub Login()
        ' Requires Start to have run; if the thread identity is not a RIAAIdentity, the conversion
        ' throws InvalidCastException.
        Dim oIdentity As RIAAIdentity = Thread.CurrentPrincipal.Identity
        oIdentity.LoginUser()
    End Sub

    Public Function CanDoThis(ByVal oFunction As RIAAIdentity.RIAAFunctions) As Boolean
        Return _oIdentity.CanDoThis(oFunction)
    End Function



    Private Sub New(Optional ByRef oUser As RIAAIdentity = Nothing)

        Dim oDomain As AppDomain = System.Threading.Thread.GetDomain

        Dim oPrincipal As IPrincipal = System.Threading.Thread.CurrentPrincipal
        oDomain.SetPrincipalPolicy(PrincipalPolicy.UnauthenticatedPrincipal)

        ' The current thread gets this principal unconditionally; the domain default is set only
        ' if the previous principal was not a RIAAPrincipal. The exception SetThreadPrincipal
        ' throws when a default already exists is swallowed.
        Thread.CurrentPrincipal = Me
        Try
            If Not TypeOf oPrincipal Is RIAAPrincipal Then
                oDomain.SetThreadPrincipal(Me)
            End If
        Catch ex As Exception
        End Try
        ' With no user supplied, the identity is loaded through LoadIdentity.
        If oUser Is Nothing Then
            _oIdentity = RIAAIdentity.LoadIdentity()
        Else
            _oIdentity = oUser
        End If

    End Sub


End Class
