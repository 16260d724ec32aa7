Imports System.Threading
Imports DrateRex.BL.Security
Imports DrateRex.RIAAException
''' <summary>
''' Parameter form for the remote-site transmittal breakdown, taking a batch number, a transmittal
''' number or both.
''' </summary>
Friend Class TransBreakFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase
    ''' <summary>
    ''' Cast when the form is constructed, so the form can only be built after the thread principal
    ''' holds a RIAAIdentity; any other identity type throws InvalidCastException from New.
    ''' </summary>
    Private oUser As RIAAIdentity = CType(Thread.CurrentPrincipal.Identity, RIAAIdentity)

#Region " Windows Form Designer generated code "
    Private _oTrans As VendFundTrans

    ''' <summary>
    ''' oParent goes only to the VendFundTrans object; the caller sets MdiParent.
    ''' </summary>
    Public Sub New(ByVal oParent As Form)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Instantiate vendor transaction object
        _oTrans = New VendFundTrans(oParent, VendFundTrans.VendFundTransType.Reprint)
    End Sub

#End Region
    'This event cancels the transmittal breakdown by remote site processing
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    'This event generate the transmittal breakdown detail
    Private Sub btnDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetails.Click
        ' Prints the detail report. Exit Sub inside the Try still runs the Finally block, so
        ' NotWorking and the status reset also run when validation fails before Working was
        ' called.
        Try

            ' Text made only of spaces passes this check and goes on as the transmittal number.
            ' When both fields are filled, both values are passed to the report.
            If txtTransmittalNumber.Text = "" And IsDBNull(txtBatchNumber.Value) Then
                MessageBox.Show("Please enter a batch number or a transmittal number to generate reports.", "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            'Request App Status
            oUser.ChangeAppStatus(Me, "Generating the Transmittal Breakdown by Remote Location Detail Report")
            'Set wait cursor and progress bar
            MyBase.Working()
            'Make function call to run the report
            Dim strTransmittalNumber As String = txtTransmittalNumber.Text
            ' 0 stands for no batch; the editor's MinValue of 1 keeps it from matching a real
            ' batch number.
            Dim intBatchNumber As Int32 = IIf(IsDBNull(txtBatchNumber.Value) = True, 0, txtBatchNumber.Value)
            _oTrans.TransmittalBreakdownDetail(intBatchNumber, strTransmittalNumber)
        Catch icex As InvalidCredentialsException
            MessageBox.Show(icex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        Catch inoex As IsNotOnlineException
            MessageBox.Show(inoex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        Catch ex As Exception
            Dim oEvdelinEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        Finally
            'Render the form Not working
            MyBase.NotWorking()
            'Reset the EVDELINAppStatus Property
            oUser.ChangeAppStatus(Me, "")
        End Try
    End Sub

    ''' <summary>
    ''' Prints the summary report with the same validation and cleanup as the detail button.
    ''' </summary>
    Private Sub btnSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSummary.Click
        Try
            If txtTransmittalNumber.Text = "" And IsDBNull(txtBatchNumber.Value) = True Then
                MessageBox.Show("Please enter a batch number or a transmittal number to generate reports.", "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            'Request App Status
            oUser.ChangeAppStatus(Me, "Generating the Transmittal Breakdown by Remote Location Summary Report")
            'Set wait cursor and progress bar
            MyBase.Working()
            'Make function call to run the report
            Dim strTransmittalNumber As String = IIf(IsDBNull(txtTransmittalNumber.Text) = True, "", txtTransmittalNumber.Text)
            Dim intBatchNumber As Int32 = IIf(IsDBNull(txtBatchNumber.Value) = True, 0, txtBatchNumber.Value)
            _oTrans.TransmittalBreakdownSummary(intBatchNumber, strTransmittalNumber)
        Catch icex As InvalidCredentialsException
            MessageBox.Show(icex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        Catch inoex As IsNotOnlineException
            MessageBox.Show(inoex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        Catch ex As Exception
            Dim oEvdelinEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        Finally
            'Render the form Not working
            MyBase.NotWorking()
            'Reset the EVDELINAppStatus Property
            oUser.ChangeAppStatus(Me, "")
        End Try
    End Sub

    Private Sub TransBreakFrm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtTransmittalNumber.Text = ""
        ' Nullable is set on the editor, so DBNull shows as empty and is the value the click
        ' handlers test for.
        txtBatchNumber.Value = System.DBNull.Value
    End Sub
End Class
