Imports DrateRex.BL

Namespace Reports

''' <summary>
''' Holds a private ReportDisplay for export; no other members beyond Base.
''' </summary>
Public Class ApplicationDateReport
    Inherits Base


    Private _oRptDsply As ReportDisplay = New ReportDisplay

End Class

End namespace
