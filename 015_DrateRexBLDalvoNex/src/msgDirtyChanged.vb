''' <summary>
''' Message carrying one dirty-state flag, set once through the constructor and read-only
''' afterwards.
''' </summary>
Public Class msgDirtyChanged
    Private _bIsDirty As Boolean

    Public ReadOnly Property IsDirty() As Boolean
        Get
            Return _bIsDirty
        End Get
    End Property

    Public Sub New(ByVal IsDirty As Boolean)
        _bIsDirty = IsDirty
    End Sub
End Class
