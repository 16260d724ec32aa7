' Opens one of four MDI child screens, reusing an instance already open under the parent instead
' of creating a duplicate. Every method follows the same steps: scan the parent's MdiChildren for
' a form whose Name equals the expected string, cast it or else construct a new one, then attach
' it to the parent, show it and focus it. Errors are caught inside each method and reported in a
' message box, so callers never receive an exception.
Imports DrateRex.BL.WelleFen


Public Class PaymentActivator

    Public Shared Sub ShowPayTransFrm(ByRef oParent As Form)
        Dim i As Integer = 0
        Dim frm As PayTransFrm = Nothing

        Try
            For i = 0 To oParent.MdiChildren.Length - 1
                ' The match is on the Name property, not the type. A child with this Name but of
                ' another type makes DirectCast throw, and if the form's Name differs from this
                ' string it is never found, so a new one is created on each call.
                If oParent.MdiChildren(i).Name = "PayTransFrm" Then
                    frm = DirectCast(oParent.MdiChildren(i), PayTransFrm)
                    Exit For
                End If
            Next
            ' Only a newly created form receives the parent through its constructor; the MdiParent
            ' assignment below also runs for reused forms.
            If frm Is Nothing Then frm = New PayTransFrm(oParent)
            frm.MdiParent = oParent
            frm.Show()
            frm.Focus()
        Catch oErr As Exception
            Dim oAppEx As New RIAAException(oErr)
            ' The error is wrapped in a RIAAException, then its original message is shown;
            ' DefaultDesktopOnly displays the box on the active desktop.
            MessageBox.Show(oErr.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    Public Shared Sub ShowSendToFiscalFrm(ByRef oParent As Form)
        Dim i As Integer = 0
        Dim frm As SendToFiscal = Nothing

        Try
            For i = 0 To oParent.MdiChildren.Length - 1
                If oParent.MdiChildren(i).Name = "SendToFiscal" Then
                    frm = DirectCast(oParent.MdiChildren(i), SendToFiscal)
                    Exit For
                End If
            Next
            If frm Is Nothing Then frm = New SendToFiscal(oParent)
            frm.MdiParent = oParent
            frm.Show()
            frm.Focus()
        Catch oErr As Exception
            Dim oAppEx As New RIAAException(oErr)
            MessageBox.Show(oErr.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    Public Shared Sub ShowTransSummaryFrm(ByRef oParent As Form)
        Dim i As Integer = 0
        Dim frm As TransSummary = Nothing

        Try
            For i = 0 To oParent.MdiChildren.Length - 1
                If oParent.MdiChildren(i).Name = "TransSummary" Then
                    frm = DirectCast(oParent.MdiChildren(i), TransSummary)
                    Exit For
                End If
            Next
            If frm Is Nothing Then frm = New TransSummary(oParent)
            frm.MdiParent = oParent
            frm.Show()
            frm.Focus()
        Catch oErr As Exception
            Dim oAppEx As New RIAAException(oErr)
            MessageBox.Show(oErr.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    Public Shared Sub ShowFiscalSummaryFrm(ByRef oParent As Form)
        Dim i As Integer = 0
        Dim frm As FiscalSummary = Nothing

        Try
            For i = 0 To oParent.MdiChildren.Length - 1
                If oParent.MdiChildren(i).Name = "FiscalSummary" Then
                    frm = DirectCast(oParent.MdiChildren(i), FiscalSummary)
                    Exit For
                End If
            Next
            ' Unlike the other three screens, FiscalSummary is constructed without the parent and
            ' is attached only through MdiParent.
            If frm Is Nothing Then frm = New FiscalSummary()
            frm.MdiParent = oParent
            frm.Show()
            frm.Focus()
        Catch oErr As Exception
            Dim oAppEx As New RIAAException(oErr)
            MessageBox.Show(oErr.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

End Class
