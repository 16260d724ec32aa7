''' <summary>
''' Shows the matrix records loaded at construction in a grid grouped and sorted by category, with a
''' checkbox bound to the matrix's IsDirty flag. The Load handler binds the grid to the loaded
''' collection before LoadPage rebinds it and attaches the checkbox, and OK only closes the form.
''' </summary>
Public Class MatrixSetupFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase
    Private WithEvents oMatrix As New BL.SolteTo.MatrixSetup()
    Private nAgencyKey As Integer = -1

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        oMatrix.LoadExisting(True)
    End Sub

    Private Sub MatrixSetupFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            MyBase.Working()
            grdMatrix.DataSource = oMatrix.ObjectDataCollection
            grdMatrix.DisplayLayout.Bands(0).SortedColumns.Add("MatrixCategoryDesc", False, True)
            grdMatrix.DisplayLayout.Bands(0).Columns("MatrixCategoryDesc").Header.Caption = "Category"
            LoadPage()
        Catch ex As Exception
            Dim oEx As New RIAAException(ex)
            System.Windows.Forms.MessageBox.Show(ex.Message, "Error", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        Finally
            ' In Finally so the busy state is cleared even when binding throws.
            MyBase.NotWorking()
        End Try
    End Sub

    Private Sub LoadPage()
        grdMatrix.DataBind()
        BindField(chkIsDirty, "Checked", oMatrix, "IsDirty")
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.Close()
    End Sub
End Class
