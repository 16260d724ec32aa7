''' <summary>
''' Shows a dialog titled and worded by the caller and reports the user's choice through
''' DialogResult: Close sets No and Return sets Yes. When shown modally, setting DialogResult also
''' closes the form, so callers test the result for Yes.
''' </summary>
Public Class SuccessfulSaveFrm
    Inherits WelleFen.RIAAFormBase

    Public Sub New(ByVal sTitle As String, ByVal sMsg As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        lblMessage.Text = sMsg
        Me.Text = sTitle
    End Sub

    Private Sub SuccessfulSaveFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub

    Private Sub cmdReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReturn.Click
        Me.DialogResult = Windows.Forms.DialogResult.Yes
    End Sub

End Class
