' Shows an ActiveReports document in the oViewer control and lets the user save it as PDF, RTF or
' Excel. A caller loads a document by assigning ReportSource. A toolbar click maps its tool key to
' an export type, and Export then asks for a file name through oSaveDialog. It hands the viewer's
' current document to the matching exporter. Closing the form detaches the document from the
' viewer.
Partial Friend Class ReportViewerFrm : Inherits DrateRex.BL.WelleFen.RIAAFormBase
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call.

    End Sub
    Public Property ReportSource() As DataDynamics.ActiveReports.Document.Document
        Get
            Return oViewer.Document
        End Get
        Set(ByVal Value As DataDynamics.ActiveReports.Document.Document)
            ' An error while assigning the document or setting the zoom is shown in a message box,
            ' not raised to the caller.
            Try
                oViewer.Document = Value
                oViewer.ReportViewer.Zoom = -1
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            End Try
        End Set
    End Property
    Private Sub ReportViewerFrm_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Puts the viewer back at the same fixed top offset after every resize.
        oViewer.Top = 43
    End Sub
    Private Sub Export(ByVal iType As ReportExportType)
        Dim oDialogResult As DialogResult
        Dim sFileName As String = ""
        Try
            With oSaveDialog
                ' sFileName is still empty here, so the dialog opens with no file name filled in.
                .FileName = sFileName
                ' If iType matches none of the three branches, the dialog keeps the title and
                ' filter from its last use.
                If (iType = ReportExportType.Excel) Then
                    .Title = "Save Report As XLS"
                    .DefaultExt = ".xls"
                    .Filter = "Excel Files (*.xls)|*.xls|All files (*.*)|*.*"
                ElseIf (iType = ReportExportType.PDF) Then
                    .Title = "Save Report As PDF"
                    .DefaultExt = ".pdf"
                    .Filter = "PDF Files (*.pdf)|*.pdf|All files (*.*)|*.*"
                ElseIf (iType = ReportExportType.RTF) Then
                    .Title = "Save Report As RTF"
                    .DefaultExt = ".rtf"
                    .Filter = "RTF Files (*.rtf)|*.rtf|All files (*.*)|*.*"
                End If
                .InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
                .AddExtension = True
                .FilterIndex = 1
            End With

            oDialogResult = oSaveDialog.ShowDialog()
            ' Cancelling exports nothing, and the Finally block still resets the cursor.
            If oDialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub
            sFileName = oSaveDialog.FileName

            Cursor.Current = Cursors.WaitCursor
            ' A failure while writing the file is reported in a message box, not thrown.
            If (iType = ReportExportType.Excel) Then
                oXLSExport.Export(Me.oViewer.Document, sFileName)
            ElseIf (iType = ReportExportType.PDF) Then
                oPDFExport.Export(Me.oViewer.Document, sFileName)
            ElseIf (iType = ReportExportType.RTF) Then
                oRTFExport.Export(Me.oViewer.Document, sFileName)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub
    Private Enum ReportExportType
        PDF = 1
        Excel = 2
        RTF = 3
    End Enum
    Private Sub UltraToolbarsManager1_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles UltraToolbarsManager1.ToolClick
        ' Tool keys other than these three are ignored.
        Select Case e.Tool.Key
            Case "mnuPDF"
                Export(ReportExportType.PDF)
            Case "mnuRTF"
                Export(ReportExportType.RTF)
            Case "mnuExcel"
                Export(ReportExportType.Excel)
        End Select
    End Sub
    Private Sub ReportViewerFrm_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Clears the document so the viewer no longer holds it once the form closes.
        oViewer.Document = Nothing
    End Sub
End Class
