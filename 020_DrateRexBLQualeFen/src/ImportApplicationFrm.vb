' Lets the user pick one application from a grid bound to a caller-supplied DataTable and choose
' whether its notes come along. Ticking a row's DoImport cell clears the tick on rows with other
' keys. The OK button takes the first ticked row's ApplicationKey and the notes checkbox, and the
' caller reads SelectedApplication and ImportNotes once DialogResult is OK.
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.DrateRexControls

Public Class ImportApplicationFrm
    Inherits RIAAFormBase

    Private _oDT As DataTable
    Private _nSelectedApplication As Int32 = 0
    Private _bImportNotes As Boolean = False

    Public ReadOnly Property SelectedApplication() As Int32
        Get
            Return _nSelectedApplication
        End Get
    End Property
    Public ReadOnly Property ImportNotes() As Boolean
        Get
            Return _bImportNotes
        End Get
    End Property
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' The grid edits the same table held in _oDT, so ticks made in the grid are what Button1_Click
    ''' later scans.
    ''' </summary>
    Public Sub New(ByRef oDT As DataTable)
        Me.New()
        _oDT = oDT
        Me.ugdApplications.DataSource = oDT
        Me.ugdApplications.DataBind()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Working()

            For Each oRow As DataRow In Me._oDT.Rows
                If oRow("DoImport") Then
                    Me._nSelectedApplication = oRow("ApplicationKey")
                    Me._bImportNotes = Me.chkImportNotes.Checked
                    Exit For
                End If
            Next

            ' Zero is the field's starting value, so it stays zero when no row is ticked;
            ' returning here leaves DialogResult unset and the dialog open.
            If Me._nSelectedApplication = 0 Then
                MessageBox.Show("Please select an application to import.", "Import Application", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If

            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            Dim myError As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub

    Private Sub cmdCance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCance.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.No
    End Sub

    Private Sub ugdApplications_CellChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles ugdApplications.CellChange
        Dim nAppKey As Int32 = e.Cell.Row.Cells("ApplicationKey").Value
        For Each oRow As DataRow In Me._oDT.Rows
            ' Example: with rows 5 and 7 ticked, a change on row 9 clears both, leaving at most
            ' the edited row ticked.
            If oRow("ApplicationKey") <> nAppKey And oRow("DoImport") Then
                oRow("DoImport") = False
            End If
        Next
    End Sub
End Class
