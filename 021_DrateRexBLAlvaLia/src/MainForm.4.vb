Imports DrateRex.BL.WelleFen
Imports RIAAAgency
Imports RIAAReportLogic
Imports System.ComponentModel
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinDock

Partial Public Class MainForm
    Inherits RIAAFormBase

#Region "Form Designer"
    ''' <summary>
    ''' UltraDockManager uses these four edge areas and the auto-hide control to show panes that are
    ''' unpinned; each edge needs its own area.
    ''' </summary>
    Friend WithEvents _RIAAFormBaseUnpinnedTabAreaLeft As Infragistics.Win.UltraWinDock.UnpinnedTabArea
    Friend WithEvents _RIAAFormBaseUnpinnedTabAreaRight As Infragistics.Win.UltraWinDock.UnpinnedTabArea
    Friend WithEvents _RIAAFormBaseUnpinnedTabAreaTop As Infragistics.Win.UltraWinDock.UnpinnedTabArea
    Friend WithEvents _RIAAFormBaseUnpinnedTabAreaBottom As Infragistics.Win.UltraWinDock.UnpinnedTabArea
    Friend WithEvents _RIAAFormBaseAutoHideControl As Infragistics.Win.UltraWinDock.AutoHideControl

#End Region

End Class
