Imports DrateRex.BL

Namespace Reports

''' <summary>
''' Keeps its own ReportDisplay for exports; adds nothing else to Base.
''' </summary>
Public Class AppActionsReport
    Inherits Base


    Private _oRptDsply As ReportDisplay = New ReportDisplay


End Class

End Namespace
