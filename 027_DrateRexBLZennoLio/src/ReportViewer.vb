''' <summary>
''' Shows a report's document in the report viewer form. With a parent the viewer opens as an MDI
''' child of it and the call returns at once; without one it opens as a dialog and the call returns
''' when it is closed, so the caller may dispose the document afterwards.
''' </summary>
Public Class ReportViewer
    Public Shared Sub ViewReport(ByVal oDocument As DataDynamics.ActiveReports.Document.Document)
        Using oFrm As New ReportViewerFrm
            oFrm.ReportSource = oDocument
            oFrm.ShowDialog()
        End Using
    End Sub
    Public Shared Sub ViewReport(ByVal oParent As System.Windows.Forms.Form, ByVal oDocument As DataDynamics.ActiveReports.Document.Document)
        Dim oFrm As New ReportViewerFrm
        oFrm.ReportSource = oDocument
        oFrm.MdiParent = oParent
        oFrm.Show()
    End Sub
End Class
