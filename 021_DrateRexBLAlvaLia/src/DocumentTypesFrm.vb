Imports DrateRex.BL.CymeNia
Imports Normetra.Utils

''' <summary>
''' Supporting Data > Document Types: the document types of the service, edited in a grid and saved
''' back with the rows the user deleted.
''' </summary>
Public Class DocumentTypesFrm

    ''' <summary>
    ''' _oData holds the table the grid edits; _oDeleted collects the rows the user deleted since
    ''' the last load, for the service to remove.
    ''' </summary>
    Private _oData As DataSet
    Private _oDeleted As DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub DocumentTypesFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        LoadDocumentTypes()
    End Sub

    Private Sub LoadDocumentTypes()
        _oData = Compression.DecompressDataSet(RIAAWServiceProxy.GetDocumentTypes())
        ' Clone copies the columns but no rows, so ImportRow fits later and every reload starts
        ' with an empty deletion list.
        _oDeleted = _oData.Tables("DocumentTypes").Clone()
        grdDocumentTypes.DataSource = _oData.Tables("DocumentTypes")
    End Sub

    Private Sub grdDocumentTypes_UserDeletingRow(ByVal sender As Object, ByVal e As DataGridViewRowCancelEventArgs) Handles grdDocumentTypes.UserDeletingRow
        Dim oRow As DataRow = CType(e.Row.DataBoundItem, DataRowView).Row
        ' Rows added since the last load were never sent to the service, so only rows it already
        ' has are recorded for deletion.
        If oRow.RowState <> DataRowState.Added Then _oDeleted.ImportRow(oRow)
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try
            Working()
            ' EndEdit commits the cell being edited, so its value is in _oData before the data set
            ' is compressed.
            grdDocumentTypes.EndEdit()
            Dim oDeletedDS As New DataSet
            oDeletedDS.Tables.Add(_oDeleted)
            RIAAWServiceProxy.SaveDocumentTypes(Compression.CompressDataSet(_oData), Compression.CompressDataSet(oDeletedDS))
            ' Reloading shows what the service saved and replaces _oDeleted with a fresh, empty
            ' clone.
            LoadDocumentTypes()
        Catch ex As Exception
            ' Any failure of the save or the reload is shown as a message, and Finally ends the
            ' busy state either way.
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            NotWorking()
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

End Class
