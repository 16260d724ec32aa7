' Shows the agencies from a data set and lets the user pick one. The caller must set AgencyData
' before showing the form, because Load binds the list from that data set. Continue stores the
' chosen agency's key and closes the form. Cancel stores -1 and closes it. The caller then reads
' SelectedAgencyKey, and RIAAInit treats a negative value as no agency chosen.
Imports DrateRex.BL.DrateRexData
Imports DrateRex.BL.Security

Public Class SelectAgency

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private _oAgencyData As DataSet
    Private _nSelectedAgencyKey As Integer

    Public WriteOnly Property AgencyData() As DataSet
        Set(ByVal Value As DataSet)
            _oAgencyData = Value
        End Set
    End Property
    Public ReadOnly Property SelectedAgencyKey() As Integer
        Get
            Return _nSelectedAgencyKey
        End Get
    End Property

    Private Sub SelectAgency_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Cursor = Cursors.WaitCursor

            If _oAgencyData Is Nothing Then Me.Close()

            BindAgencyLV()

        Catch ex As RIAAException
            Throw ex
        Catch ex As Exception
            Throw New RIAAException(ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' -1 is the refusal value that RIAAInit checks for with nAgencyKey < 0.
        _nSelectedAgencyKey = -1
        Me.Close()
    End Sub
    Private Sub BindAgencyLV()
        Dim lvi As ListViewItem
        Dim ch As ColumnHeader
        ' The sort is set on the table's shared DefaultView, so it is not a private copy.
        Dim dv As DataView = _oAgencyData.Tables(0).DefaultView

        dv.Sort = "AgencyName DESC"

        lvAgency.Clear()

        ch = New ColumnHeader
        ch.Text = "AgencyKey"
        ' The zero-width column keeps AgencyKey as each item's Text without showing it, and
        ' btnContinue_Click reads it back from there.
        ch.Width = 0
        lvAgency.Columns.Add(ch)

        ch = New ColumnHeader
        ch.Text = "Agency Name"
        ch.Width = 355
        lvAgency.Columns.Add(ch)


        lvAgency.Items.Clear()

        For Each dr As DataRowView In dv
            lvi = New ListViewItem(CStr(dr.Item("AgencyKey")))

            ' Rows with a null name are never added, so they can't be selected.
            If IsDBNull(dr.Item("AgencyName")) Then
            Else
                lvi.SubItems.Add(dr.Item("AgencyName").ToString)
                lvAgency.Items.Add(lvi)
            End If
        Next
    End Sub
    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click
        If lvAgency.SelectedItems.Count > 0 Then
            ' Only the first selected item is used.
            Me._nSelectedAgencyKey = CInt(lvAgency.Items.Item(lvAgency.SelectedIndices(0)).Text)
            Me.Close()
        Else
            MessageBox.Show("You must select an Agency to continue.", "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End If
    End Sub
End Class
