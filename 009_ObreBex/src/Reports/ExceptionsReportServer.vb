Imports DrateRex.BL

Namespace Reports
''' <summary>
''' Declares no members of its own; all behavior comes from Base.
''' </summary>
Public Class ExceptionsReportServer
    Inherits Base


End Class
End namespace
