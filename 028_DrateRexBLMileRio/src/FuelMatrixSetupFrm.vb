' Shows the fuel matrix records in a grid along with a flag for whether they have unsaved changes.
' The constructor loads the existing records into the oFuelMatrix collection. The Load handler
' then binds that collection to the grid, sorts the rows, and binds the IsDirty flag through
' LoadPage. Finally it leaves only five columns visible.
Imports DrateRex.BL.SolteTo
Partial Public Class FuelMatrixSetupFrm
    Private WithEvents oFuelMatrix As New SolteTo.FuelMatrixSetup()
    Private nAgencyKey As Int32 = -1

    ''' <summary>
    ''' Records are loaded here, before Load runs, so the collection is already filled when it
    ''' becomes the grid's data source.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        oFuelMatrix.LoadExisting(True)

    End Sub

    Private Sub FuelMatrixSetupFrm_Load(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Working()

            'Attach the Data source
            grdFuelMatrix.DataSource = oFuelMatrix.ObjectDataCollection
            ' The Infragistics arguments are key, descending and groupBy, so rows are sorted
            ' ascending by FuelDesc and grouped by it.
            grdFuelMatrix.DisplayLayout.Bands(0).SortedColumns.Add("FuelDesc", False, True)

            'Shorten category title
            grdFuelMatrix.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Category"

            ' This must run after DataSource is assigned, because DataBind needs a source.
            LoadPage()

            Dim oColumn As Infragistics.Win.UltraWinGrid.UltraGridColumn
            Dim columnEnumerator As Infragistics.Win.UltraWinGrid.ColumnEnumerator = grdFuelMatrix.DisplayLayout.Bands(0).Columns.GetEnumerator()
            ' Each column is matched by its header caption. The five income, member and benefit
            ' columns are shown, renamed and placed at positions 0 to 4, and every other column is
            ' hidden.
            While columnEnumerator.MoveNext()
                oColumn = columnEnumerator.Current
                If oColumn.Header.Caption = "MinimumIncome" Then
                    oColumn.Hidden = False
                    oColumn.Header.Caption = "Min Income"
                    oColumn.Header.VisiblePosition = 0
                ElseIf oColumn.Header.Caption = "MaximumIncome" Then
                    oColumn.Hidden = False
                    oColumn.Header.Caption = "Max Income"
                    oColumn.Header.VisiblePosition = 1
                ElseIf oColumn.Header.Caption = "MinimumMembers" Then
                    oColumn.Hidden = False
                    oColumn.Header.Caption = "Min Members"
                    oColumn.Header.VisiblePosition = 2
                ElseIf oColumn.Header.Caption = "MaximumMembers" Then
                    oColumn.Hidden = False
                    oColumn.Header.Caption = "Max Members"
                    oColumn.Header.VisiblePosition = 3
                ElseIf oColumn.Header.Caption = "BenefitAmount" Then
                    oColumn.Hidden = False
                    oColumn.Header.Caption = "Benefit Amt"
                    oColumn.Header.VisiblePosition = 4
                Else
                    oColumn.Hidden = True
                End If
            End While

        Catch ex As Exception
            ' Any failure during setup is wrapped in RIAAException and shown to the user, and
            ' Finally still calls NotWorking.
            Dim oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub

    Private Sub LoadPage()

        grdFuelMatrix.DataBind()

        BindField(chkIsDirty, "Checked", oFuelMatrix, "IsDirty")

    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        ' OK only closes the form and does not save the matrix.
        Close()


    End Sub

    Private Sub grdFuelMatrix_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles grdFuelMatrix.InitializeLayout

    End Sub
End Class
