' Lists transmittals in a grid that a Payments object binds, and lets the user pick a pay date and
' press a per-row button to queue one transmittal. Each button press checks the chosen date
' against the row's Date Sent to Fiscal, passes the row's TransmittalKey to AddToList, then
' deletes the row from view. The one Payments instance, built in the constructor, is shared by all
' handlers. MarkDatePaid is called with the selected date before the date list opens and again
' when the form closes. Errors are wrapped in RIAAException and shown in a message box, and
' Working and NotWorking bracket the longer steps.
Imports DrateRex.BL.Utils
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.RIAAException
Imports DrateRex.DL.RIAACodes
Imports DrateRex.BL.LordaRio
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win

Public Class PayTransFrm
    Inherits RIAAFormBase

    ' Declare variables.
    Private _oPay As Payments

#Region "Form Event Procedures"
    ''' <summary>
    ''' The parent form is handed only to the Payments constructor; the form keeps no reference of
    ''' its own.
    ''' </summary>
    Public Sub New(ByRef oParent As Form)
        MyBase.New()

        'This call is required by the Win Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        _oPay = New Payments(oParent)
    End Sub
    Private Sub PayTransFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' NotWorking sits in Finally, so the busy state is cleared even when binding throws.
            Working()

            ' Populate grid.
            ' Return color back to normal because "dirty" flag was changed earlier.
            oDisplayGrid.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.LightGray
            oDisplayGrid.DisplayLayout.Override.AddRowCellAppearance.ForeColor = Color.Black
            ' Keeps add-row text black even when its cells are disabled.
            oDisplayGrid.DisplayLayout.Override.AddRowCellAppearance.ForeColorDisabled = Color.Black
            ' Binding raises InitializeLayout, so every column name used there must come from this
            ' data source.
            _oPay.BindMarkPaidGrid(oDisplayGrid)

            ' Populate combo.
            cboPayDate.Value = Date.Now

        Catch ex As Exception
            Dim appEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            NotWorking()

        End Try
    End Sub
#End Region

#Region "Control Event Procedures"
    Private Sub oDisplayGrid_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles oDisplayGrid.InitializeLayout
        ' Each named column must exist in band 0, or this handler throws. TransmittalKey is not
        ' set up here but is read when a button is clicked.
        With e.Layout.Bands(0)

            ' Visible items
            .Columns("TransmittalNmbr").Header.Caption = "Transmittal"
            .Columns("TransmittalNmbr").CellAppearance.TextVAlign = VAlign.Middle
            ' Disabled data columns leave MyButton as the only cell the user can act on.
            .Columns("TransmittalNmbr").CellActivation = Activation.Disabled

            .Columns("BatchNmbr").Header.Caption = "Batch"
            .Columns("BatchNmbr").CellAppearance.TextVAlign = VAlign.Middle
            .Columns("BatchNmbr").CellActivation = Activation.Disabled

            .Columns("VendorName").Header.Caption = "Vendor"
            .Columns("VendorName").CellAppearance.TextVAlign = VAlign.Middle
            .Columns("VendorName").CellActivation = Activation.Disabled

            .Columns("dteTransmittal").Header.Caption = "Date of Transmittal"
            .Columns("dteTransmittal").CellAppearance.TextHAlign = HAlign.Center
            .Columns("dteTransmittal").CellAppearance.TextVAlign = VAlign.Middle
            .Columns("dteTransmittal").CellActivation = Activation.Disabled

            .Columns("dteFiscal").Header.Caption = "Date Sent to Fiscal"
            .Columns("dteFiscal").CellAppearance.TextHAlign = HAlign.Center
            .Columns("dteFiscal").CellAppearance.TextVAlign = VAlign.Middle
            .Columns("dteFiscal").CellActivation = Activation.Disabled

            .Columns("TotalClaimAmount").Header.Caption = "Claim Amount"
            ' For example, 1234.5 displays as $1,234.50.
            .Columns("TotalClaimAmount").Format = "$##,##0.00"
            .Columns("TotalClaimAmount").CellAppearance.TextHAlign = HAlign.Center
            .Columns("TotalClaimAmount").CellAppearance.TextVAlign = VAlign.Middle
            .Columns("TotalClaimAmount").CellActivation = Activation.Disabled

            ' Column with command button to pay ONE transmittal.
            .Columns("MyButton").Header.Caption = ""
            .Columns("MyButton").CellAppearance.TextHAlign = HAlign.Right
            .Columns("MyButton").CellAppearance.TextVAlign = VAlign.Middle
            .Columns("MyButton").Style = ColumnStyle.Button
            .Columns("MyButton").ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
            .Columns("MyButton").Width = 50

            ' Runs after the captions are set, so widths fit both header and data; MyButton keeps
            ' its fixed 50.
            .Columns("TransmittalNmbr").PerformAutoResize()
            .Columns("BatchNmbr").PerformAutoResize()
            .Columns("VendorName").PerformAutoResize()
            .Columns("dteTransmittal").PerformAutoResize()
            .Columns("dteFiscal").PerformAutoResize()
            .Columns("TotalClaimAmount").PerformAutoResize()

        End With
    End Sub
    Private Sub cboPayDate_BeforeDropDown(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cboPayDate.BeforeDropDown
        Try
            Working()

            If Not _oPay Is Nothing Then
                ' Runs before the list opens, so MarkDatePaid gets the date selected so far, not
                ' the one about to be picked.
                _oPay.MarkDatePaid(CDate(cboPayDate.Value))

            End If

        Catch ex As Exception
            Dim appEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            NotWorking()

        End Try
    End Sub
    Private Sub oDisplayGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles oDisplayGrid.ClickCellButton
        Try
            ' Do not let user mark a transmittal paid whose payment date is less than the Date Sent to Fiscal.
            If cboPayDate.Value < e.Cell.Row.Cells("dteFiscal").Value Then
                MessageBox.Show("You cannot mark this Transmittal paid for this date. You must select the same date or a date later than the Date Sent to Fiscal.", "RIAA", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                ' Add to list of items to pay.
                _oPay.AddToList(CInt(e.Cell.Row.Cells("TransmittalKey").Value))

                ' Hide from display.
                e.Cell.Row.Delete()
            End If

        Catch ex As Exception
            Dim appEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub
#End Region

#Region "Button Event Procedures"
    Private Sub oDisplayGrid_BeforeRowsDeleted(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles oDisplayGrid.BeforeRowsDeleted
        ' Turns off the grid's confirm prompt, so each button click removes its row silently.
        e.DisplayPromptMsg = False
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub PayTransFrm_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Try
            Working()

            If Not _oPay Is Nothing Then
                ' Uses whatever date is still selected when the form shuts; any error is shown
                ' after the form has closed.
                _oPay.MarkDatePaid(CDate(cboPayDate.Value))

            End If

        Catch ex As Exception
            Dim appEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            NotWorking()

        End Try
    End Sub
#End Region

End Class
