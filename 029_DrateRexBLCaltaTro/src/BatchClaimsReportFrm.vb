' Lets the user pick a batch of mass claims from a drop-down and print its report, with options
' for labels and ZIP ordering. Load fills the list and preselects the batch the caller named.
' Print sends the selected batch's key to the report and closes the form only when it was opened
' from BatchClaimsFrm.
Imports DrateRex.BL.CymeNia


Public Class BatchClaimsReportFrm

    Private SvcPrxy As New RIAAWServiceProxy
    Private _BatchID As String = ""
    Private _CallingFormName As String = ""

    Public Sub New(ByVal CallingFormName As String, ByVal BatchID As String)
        InitializeComponent()
        _BatchID = BatchID
        _CallingFormName = CallingFormName
    End Sub

    ''' <summary>
    ''' With this constructor no batch is preselected by name, and the form stays open after
    ''' printing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub BatchClaimsReportFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'Try and fill our drop down list with Batch Mass Claims
            Dim tblMC As DataTable = RIAAWServiceProxy.ChkBatchClaimID("")

            cboMassClaimBatches.DataSource = tblMC
            cboMassClaimBatches.DisplayMember = "BatchClaimID"
            ' The list shows BatchClaimID while SelectedValue yields BatchClaimKey, so
            ' cmdPrint_Click passes the key, not the displayed ID, to the report.
            cboMassClaimBatches.ValueMember = "BatchClaimKey"
            ' The caller names its batch (BatchClaimsFrm passes the batch name), so the batch is
            ' found by the BatchClaimID shown.
            cboMassClaimBatches.SelectedIndex = cboMassClaimBatches.FindStringExact(_BatchID)
        Catch ex As Exception
            ' On failure the form still opens, with the drop-down unfilled.
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Dim r As New Reports

        Try
            r.PrintBatchClaimsByIdReport(Me.ParentForm, CStr(cboMassClaimBatches.SelectedValue), cbPrintLabels.Checked, cbOrderByZip.Checked)
            ' If printing throws, control skips this check and the form stays open.
            If _CallingFormName.Equals("BatchClaimsFrm") Then
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
End Class
