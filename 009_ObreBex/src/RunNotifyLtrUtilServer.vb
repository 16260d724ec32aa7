Imports DrateRex.BL

''' <summary>
''' Declares no members of its own; all behavior comes from Base.
''' </summary>
Public Class RunNotifyLtrUtilServer
    Inherits Base


End Class
