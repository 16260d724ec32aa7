''' <summary>
''' Lets the user pick a paid date, lists the vendors for that date, and sends one vendor or all
''' listed vendors to a transaction payment summary report. A Payments object built from the parent
''' form fills the date combo on load, refills the vendor list whenever the date changes, and runs
''' the report. Each handler calls Working first and NotWorking in a Finally block, so NotWorking
''' runs even when a call throws, and any exception message is shown in an error box.
''' </summary>
Public Class TransSummary
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    ''' <summary>
    ''' Created once in the constructor and used by every handler for binding and reporting.
    ''' </summary>
    Private _oPay As Payments

    Public Sub New(ByRef oParent As Form)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Built after InitializeComponent, with the parent form passed on to Payments.
        _oPay = New Payments(oParent)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub TransSummary_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Working()
            ' Only the date combo is filled here; the vendor list is filled when the date value
            ' changes.
            _oPay.BindDatePaidCombo(cboPaidDate)
        Catch ex As Exception
            Dim oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub

    Private Sub cboPaidDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPaidDate.ValueChanged
        Try
            Working()
            ' Rebinds the vendor list for the newly chosen date.
            _oPay.BindVendorListView(lvDisplay, CDate(cboPaidDate.Value))
        Catch ex As Exception
            Dim oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub

    Private Sub cboPaidDate_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboPaidDate.InitializeLayout
        ' Styles the dtePaid column of the first band: no header text, vertically centred text,
        ' and disabled cells.
        With e.Layout.Bands(0).Columns("dtePaid")
            .Header.Caption = ""
            .CellAppearance.TextVAlign = Infragistics.Win.VAlign.Middle
            .CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        End With

        e.Layout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
    End Sub

    Private Sub btnSelected_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelected.Click
        Dim sVendor As String = ""

        If cboPaidDate.Value Is Nothing Then
            MessageBox.Show("Please select a date.", "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If lvDisplay.SelectedItems.Count = 0 Then
            MessageBox.Show("Please select a vendor.", "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Try
            Working()
            ' Only the first selected vendor is reported, even when several rows are selected.
            sVendor = lvDisplay.Items(lvDisplay.SelectedIndices(0)).Text
            _oPay.TransPaySummaryReport(CDate(cboPaidDate.Value), sVendor, chkGenerateAttach.Checked)
        Catch ex As Exception
            Dim oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub

    Private Sub btnAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAll.Click
        Dim oItem As ListViewItem
        Dim sVendor As String = ""

        If cboPaidDate.Value Is Nothing Then
            MessageBox.Show("Please select a date.", "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Try
            Working()
            ' For items A and B this builds "A,B,", and the Remove below trims the trailing comma
            ' to give "A,B".
            For Each oItem In lvDisplay.Items()
                sVendor = sVendor & oItem.Text & ","
            Next
            sVendor = sVendor.Remove(sVendor.Length - 1, 1)
            _oPay.TransPaySummaryReport(CDate(cboPaidDate.Value), sVendor, chkGenerateAttach.Checked)
        Catch ex As Exception
            Dim oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub
End Class
