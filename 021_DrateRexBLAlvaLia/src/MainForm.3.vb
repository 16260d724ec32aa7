Imports DrateRex.BL.WelleFen

Partial Public Class MainForm
    Inherits RIAAFormBase


#Region " Windows Form Designer generated code "


#End Region

End Class
