Imports DrateRex.BL
Imports JaldaDex
Imports Normetra.Utils

Namespace Reports
''' <summary>
''' Holds a private ReportDisplay for export; no other members beyond Base.
''' </summary>
Public Class EAPClaimsAuditReport
    Inherits Base

    Private _oRptDsply As ReportDisplay = New ReportDisplay

End Class

End Namespace
