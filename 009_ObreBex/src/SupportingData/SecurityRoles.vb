Imports DrateRex.BL

Namespace SupportingData
''' <summary>
''' Declares no members of its own; all behavior comes from Base.
''' </summary>
Public Class SecurityRoles
    Inherits Base

End Class

End Namespace
