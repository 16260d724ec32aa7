' Returns the latest dteLastUpdate date found in an XML file whose path comes from the current
' user's settings.
Option Explicit On

Public Class Version
    Public Shared Function LastUpdate() As Date
        ' This cast is outside the Try, so an identity of another type fails with its own cast
        ' error.
        Dim oUser As DrateRex.BL.Security.RIAAIdentity = CType(Threading.Thread.CurrentPrincipal.Identity, DrateRex.BL.Security.RIAAIdentity)
        Dim dateLastUpdate As Date
        Dim ds As New DataSet
        Try
            Dim resourceUrl As String = Normetra.Utils.FileSystem.ApplicationPath + oUser.ApplicationSettings("dllversionsdata")
            ds.ReadXml(resourceUrl)
            For Each oRow As DataRow In ds.Tables(0).Rows
                ' dateLastUpdate starts at Date's minimum, so with no rows that minimum is
                ' returned.
                If dateLastUpdate < CDate(oRow("dteLastUpdate")) Then
                    dateLastUpdate = CDate(oRow("dteLastUpdate"))
                End If
            Next
            Return dateLastUpdate
        Catch ex As Exception
            ' Any failure, such as a missing file or an unparsable date, surfaces as this one
            ' message.
            Throw New Exception("Unable to calculate the Last Update Date")
        End Try
    End Function

End Class
