''' <summary>
''' Lists payment transmittals in an Infragistics grid and lets the user send one to fiscal, record
''' or clear its vendor return date, retract a claim, or print a report by fiscal date. All data
''' work goes through one Payments object, _oPay, created in the constructor from the parent form.
''' The oDisplayType toggle picks the view: when False, the grid shows the return date and a per-row
''' send button; when True, it shows the receipt number and claim step, and a retract button
''' appears. Each handler brackets its work with Working and NotWorking, and NotWorking sits in
''' Finally so it runs even when the call fails. After any change to the toggle or a retraction, the
''' grid is bound again with the current view.
''' </summary>
Public Class SendToFiscal
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    Private _oPay As Payments
    Private _idx As Integer = 0
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' _oPay is assigned only after InitializeComponent. Control events wired by Handles can fire
    ''' before that, which is why oDisplayType_ValueChanged checks _oPay for Nothing.
    ''' </summary>
    Public Sub New(ByRef oParent As Windows.Forms.Form)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        _oPay = New Payments(oParent)

    End Sub

#End Region

    Private Sub SendToFiscal_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Working()
            oDisplayGrid.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.LightGray

            ' this line of code makes the new row text color black
            oDisplayGrid.DisplayLayout.Override.AddRowCellAppearance.ForeColor = Color.Black

            ' this line of code identifies what color to show when add row is disabled
            oDisplayGrid.DisplayLayout.Override.AddRowCellAppearance.ForeColorDisabled = Color.Black

            ' The first binding passes False, the same value the toggle tests for the send-button
            ' view. InitializeLayout then sets up the columns for that view.
            _oPay.BindTransPaymentsGrid(oDisplayGrid, False)

            ' The fiscal date starts at today, so Print uses today's date unless the user picks
            ' another one.
            cboFiscalDate.Value = Date.Now()



        Catch exp As Exception
            Dim rexp As New RIAAException(exp)
            MessageBox.Show(exp.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try

    End Sub

    ''' <summary>
    ''' Runs each time the grid is bound, so every column rule here is applied again on each toggle
    ''' change and retraction. Most columns are activate-only, so the user can select cells but not
    ''' edit them; the return date changes only through the date group below the grid.
    ''' </summary>
    Private Sub oDisplayGrid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles oDisplayGrid.InitializeLayout

        With e.Layout.Bands(0)

            .Columns("TransmittalNmbr").Header.Caption = "Transmittal"
            .Columns("TransmittalNmbr").CellAppearance.TextVAlign = Infragistics.Win.VAlign.Middle
            .Columns("TransmittalNmbr").CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly

            .Columns("BatchNmbr").Header.Caption = "Batch"
            .Columns("BatchNmbr").CellAppearance.TextVAlign = Infragistics.Win.VAlign.Middle
            .Columns("BatchNmbr").CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly

            .Columns("VendorName").Header.Caption = "Vendor"
            .Columns("VendorName").CellAppearance.TextVAlign = Infragistics.Win.VAlign.Middle
            .Columns("VendorName").CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly

            .Columns("dteTransmittal").Header.Caption = "Date of Transmittal"
            .Columns("dteTransmittal").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
            .Columns("dteTransmittal").CellAppearance.TextVAlign = Infragistics.Win.VAlign.Middle
            .Columns("dteTransmittal").CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly

            .Columns("TotalClaimAmount").Header.Caption = "Claim Amount"
            .Columns("TotalClaimAmount").Format = "$##,##0.00"
            .Columns("TotalClaimAmount").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
            .Columns("TotalClaimAmount").CellAppearance.TextVAlign = Infragistics.Win.VAlign.Middle
            .Columns("TotalClaimAmount").CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly

            .Columns("DateReturnedFromVendor").Header.Caption = "Ret from Vendor"
            .Columns("DateReturnedFromVendor").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
            .Columns("DateReturnedFromVendor").CellAppearance.TextVAlign = Infragistics.Win.VAlign.Middle
            .Columns("DateReturnedFromVendor").CellActivation = Infragistics.Win.UltraWinGrid.Activation.ActivateOnly
            ' The toggle value is used directly as a Boolean. The return date shows in the False
            ' view, while the receipt number and claim step show in the True view.
            .Columns("DateReturnedFromVendor").Hidden = oDisplayType.Value

            .Columns("ADMS_DrawKey").Hidden = Not oDisplayType.Value
            .Columns("ADMS_DrawKey").Header.Caption = "Receipt Number"

            .Columns("ADMS_ClaimStepName").Hidden = Not oDisplayType.Value


            ' MyButton becomes a button that is always drawn only in the False view. It is the
            ' only column styled as a button, so ClickCellButton acts as the send action.
            If Not oDisplayType.Value Then
                .Columns("MyButton").Hidden = False

                .Columns("MyButton").Header.Caption = ""
                .Columns("MyButton").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

                .Columns("MyButton").CellAppearance.TextVAlign = Infragistics.Win.VAlign.Middle
                .Columns("MyButton").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
                .Columns("MyButton").ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always

            Else
                .Columns("MyButton").Hidden = True


            End If

            ' Auto-fit is turned off so the fixed pixel widths below take effect instead of being
            ' stretched to the grid width.
            oDisplayGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.None

            .Columns("Transmittalnmbr").Width = 112
            .Columns("BatchNmbr").Width = 42
            .Columns("VendorName").Width = 117
            .Columns("dteTransmittal").Width = 83
            .Columns("TotalClaimAmount").Width = 77

            If Not oDisplayType.Value Then


                .Columns("DateReturnedFromVendor").Width = 89
                .Columns("MyButton").Width = 82
            Else
                .Columns("ADMS_ClaimStepName").Width = 89
                .Columns("ADMS_DrawKey").Width = 82
            End If

        End With
        ' Each rebinding clears the date entry. The date group is enabled only in the False view,
        ' the one that shows the return date.
        txtDteRet.Value = Nothing
        grpDteRet.Enabled = Not oDisplayType.Value


    End Sub

    ''' <summary>
    ''' Sending needs a return date on the row. There are three outcomes. An empty message removes
    ''' the row and shows the draw key if it is above 0. A message with a draw key above 0 shows a
    ''' warning, and the row stays. A message with a draw key of 0 or less shows an error. For
    ''' example, if the call returns "" and DrawKey is 57, the row is deleted and the user is told
    ''' the key is 57.
    ''' </summary>
    Private Sub oDisplayGrid_ClickCellButton(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles oDisplayGrid.ClickCellButton
        If Not IsDBNull(e.Cell.Row.Cells("DateReturnedFromVendor").Value) Then
            Try
            Working()
            Dim strErrorMessage As String = _oPay.SendToFiscal(e.Cell.Row.Cells("TransmittalKey").Value, e.Cell.Row.Cells("BatchNmbr").Value, e.Cell.Row.Cells("TotalClaimAmount").Value)
            If strErrorMessage Is Nothing OrElse strErrorMessage.Length = 0 Then
                e.Cell.Row.Delete()
                If (_oPay.DrawKey > 0) Then
                    MessageBox.Show("Claim was created successfully. The Draw Key is " & _oPay.DrawKey & ".", "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                If (_oPay.DrawKey > 0) Then
                    MessageBox.Show("Claim was created with the following warning:  " & vbCrLf & strErrorMessage & " The Draw Key is " & _oPay.DrawKey & ".", "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Else
                    MessageBox.Show("Claim could not be created for the following reason: " & vbCrLf & strErrorMessage, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If

            Catch exp As Exception
                Dim rexp As New RIAAException(exp)
                MessageBox.Show(exp.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                NotWorking()
            End Try
        Else
            MessageBox.Show("Must set ""Date Returned From Vendor"" before clicking ""Send to Fiscal"".", "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' This turns off the grid's delete confirmation, so the Row.Delete after a successful send
    ''' removes the row with no prompt.
    ''' </summary>
    Private Sub oDisplayGrid_BeforeRowsDeleted(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles oDisplayGrid.BeforeRowsDeleted
        e.DisplayPromptMsg = False
    End Sub


    ''' <summary>
    ''' Only in the True view does the retract button follow the row's retractable flag. In the
    ''' False view the button is hidden, so it is left as it is.
    ''' </summary>
    Private Sub oDisplayGrid_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles oDisplayGrid.AfterRowActivate
        If CBool(oDisplayType.Value) Then
            btnRetract.Enabled = CBool(oDisplayGrid.ActiveRow.Cells("ADMS_ClaimIsRetractable").Value)
        End If
    End Sub

    ''' <summary>
    ''' The toggle first calls the parameterless SendToFiscal and then binds the grid again for the
    ''' new view. The retract button shows only in the True view.
    ''' </summary>
    Private Sub oDisplayType_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles oDisplayType.ValueChanged
        Try
            Working()
            If (Not _oPay Is Nothing) Then
                _oPay.SendToFiscal()
                _oPay.BindTransPaymentsGrid(oDisplayGrid, oDisplayType.Value)
            End If
            btnRetract.Visible = CBool(oDisplayType.Value)

        Catch exp As Exception
            Dim rexp As New RIAAException(exp)
            MessageBox.Show(exp.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try

    End Sub

    ''' <summary>
    ''' On close, the parameterless SendToFiscal is called once more. Any error is shown to the
    ''' user, since the form is already closing.
    ''' </summary>
    Private Sub SendToFiscal_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Try
            Working()
            _oPay.SendToFiscal()
        Catch exp As Exception
            Dim rexp As New RIAAException(exp)
            MessageBox.Show(exp.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub

    ''' <summary>
    ''' The parameterless SendToFiscal runs before the report call, in the same order as the toggle
    ''' handler. The report takes the date chosen in cboFiscalDate.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Try
            Working()
            _oPay.SendToFiscal()
            _oPay.SentToFiscalReport(CDate(cboFiscalDate.Value))
        Catch exp As Exception
            Dim rexp As New RIAAException(exp)
            MessageBox.Show(exp.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The date and the selection are checked on their own, so a bad date with no selected row
    ''' shows both messages. The date is saved through Payments and then copied into the bound
    ''' DataRow. This lets the send check in ClickCellButton see it without binding the grid again.
    ''' </summary>
    Private Sub cmdDteRet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDteRet.Click
        Dim IsError As Boolean = False
        Dim DteReturned As Date
        Try
            Working()
            If IsDate(txtDteRet.Value) = True Then
                DteReturned = CDate(txtDteRet.Value)
            Else
                IsError = True
                MsgBox("Please enter a valid date.", MsgBoxStyle.Exclamation, "RIAA")
            End If
            If oDisplayGrid.ActiveRow Is Nothing Then
                IsError = True
                MsgBox("Please select a transmittal.", MsgBoxStyle.Exclamation, "RIAA")
            End If
            If Not IsError Then
                _oPay.SetDateReturnedFromVendor(CInt(oDisplayGrid.ActiveRow.Cells("TransmittalKey").Value), DteReturned)
                Dim oActiveRowView As DataRowView = CType(oDisplayGrid.ActiveRow.ListObject, DataRowView)
                oActiveRowView.Row("DateReturnedFromVendor") = txtDteRet.Value
            End If
        Catch ex As Exception
            ' Any failure, from saving or from the row update, shows only this general message and
            ' not the exception details.
            MsgBox("An error occurred setting the date returned.", MsgBoxStyle.Exclamation, "RIAA")
        Finally
            NotWorking()
        End Try
    End Sub

    ''' <summary>
    ''' After the user confirms, the stored date is cleared through Payments and the bound cell is
    ''' set to DBNull. The send button then refuses that row again until a new date is set.
    ''' </summary>
    Private Sub cmdDteRetClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDteRetClear.Click
        Try
            Working()
            If oDisplayGrid.ActiveRow IsNot Nothing Then
                If MsgBox("Clear the returned date on selected transmittal?", MsgBoxStyle.YesNo, "RIAA") = MsgBoxResult.Yes Then
                    _oPay.SetDateReturnedFromVendor(CInt(oDisplayGrid.ActiveRow.Cells("TransmittalKey").Value), Nothing)
                    Dim oActiveRowView As DataRowView = CType(oDisplayGrid.ActiveRow.ListObject, DataRowView)
                    oActiveRowView.Row("DateReturnedFromVendor") = DBNull.Value
                End If
            Else
                MsgBox("Please select a transmittal.", MsgBoxStyle.Exclamation, "RIAA")
            End If
        Catch ex As Exception
            MsgBox("An error occurred clearing the date returned.", MsgBoxStyle.Exclamation, "RIAA")
        Finally
            NotWorking()
        End Try
    End Sub

    ''' <summary>
    ''' The retractable flag is checked again here, as well as in AfterRowActivate. The grid is then
    ''' bound again, so the retracted claim's updated state shows in the current view.
    ''' </summary>
    Private Sub btnRetract_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRetract.Click
        If Not oDisplayGrid.ActiveRow Is Nothing AndAlso CBool(oDisplayGrid.ActiveRow.Cells("ADMS_ClaimIsRetractable").Value) Then
            Try
            Working()
            _oPay.Retract(CInt(oDisplayGrid.ActiveRow.Cells("TransmittalKey").Value), CInt(oDisplayGrid.ActiveRow.Cells("ADMS_DrawKey").Value))
            _oPay.BindTransPaymentsGrid(oDisplayGrid, oDisplayType.Value)
            btnRetract.Visible = CBool(oDisplayType.Value)
            Catch exp As Exception
                Dim rexp As New RIAAException(exp)
                MessageBox.Show(exp.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                NotWorking()
            End Try
        End If
    End Sub
End Class
