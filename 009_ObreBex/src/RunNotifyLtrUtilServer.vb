Imports DrateRex.BL
Imports System.Data.SqlClient

''' <summary>
''' The notify letter utility: marks the applications whose notification letter was printed.
''' </summary>
Public Class RunNotifyLtrUtilServer
    Inherits Base



    Public Sub RunNotifyLtrUtil()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "NotifyLetterFlags_upd"
        runSP(oCmd)
    End Sub
End Class
