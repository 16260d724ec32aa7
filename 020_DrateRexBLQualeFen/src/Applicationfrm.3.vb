Imports Infragistics.Win.UltraWinMaskedEdit
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinSchedule
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports DrateRex.BL.WelleFen
Imports Infragistics.Win.UltraWinToolbars


Partial Public Class Applicationfrm
    Inherits RIAAFormBase

#Region " Windows Form Designer generated code "

#End Region


End Class
