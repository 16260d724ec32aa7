Public Class BrokenRulesDetailsFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase
    ''' <summary>
    ''' The row is only read on Load.
    ''' </summary>
    Dim _oRow As DataRow
    Public Sub New(ByVal oRow As DataRow)
        MyBase.New()
        InitializeComponent()
        _oRow = oRow
    End Sub


    Private Sub BrokenRulesDetailsFrm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The row must hold LongDesc, Status, RuleDesc and Acknowledged; if one read fails,
            ' the error is shown and the later fields keep their designer defaults.
            Me.txtLongDescription.Text = _oRow.Item("LongDesc")
            Me.lblStatus.Text = _oRow.Item("Status")
            Me.lblRuleDesc.Text = _oRow.Item("RuleDesc")
            Me.chkAcknowledged.Checked = _oRow.Item("Acknowledged")
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, Me.Text, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

End Class
