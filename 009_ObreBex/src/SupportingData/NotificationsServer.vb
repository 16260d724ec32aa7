' Declares NotificationsServer, a data class with no members beyond Base.
Imports DrateRex.BL

Namespace SupportingData
    Public Class NotificationsServer
        Inherits Base


    End Class

End Namespace
