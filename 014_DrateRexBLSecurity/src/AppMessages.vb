''' <summary>
''' Five empty classes with no members, told apart only by their type.
''' </summary>
Public Class MsgUserLoggedIn

End Class

Public Class MsgUserChangedAgency

End Class

Public Class MsgUserChangedLocation

End Class

Public Class MsgForceOfflineStatusChanged

End Class

Public Class MsgApplicationDeleted

End Class
