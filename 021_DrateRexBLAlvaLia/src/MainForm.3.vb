Imports DrateRex.BL.WelleFen

Partial Public Class MainForm
    Inherits EVDELINFormBase


#Region " Windows Form Designer generated code "


#End Region

End Class
