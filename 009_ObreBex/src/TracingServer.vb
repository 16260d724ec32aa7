Imports DrateRex.BL

''' <summary>
''' Declares no members of its own; all behavior comes from Base.
''' </summary>
Public Class TracingServer
    Inherits Base

End Class
