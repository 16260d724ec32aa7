Imports DrateRex.BL

Namespace Reports
''' <summary>
''' Holds a private ReportDisplay for export; no other members beyond Base.
''' </summary>
Public Class EAPCSBGAnnualReport
    Inherits Base

    Private _oRptDsply As ReportDisplay = New ReportDisplay

End Class

End Namespace
