' Shows a member's active income types in a grid and binds the other-income description, its
' enabled state and the dirty flag straight to the member, so edits reach the member as they are
' made and Save only closes the form.
Imports DrateRex.BL.WelleFen

Public Class IncomeTypes
    Inherits RIAAFormBase

    Private _oMember As BL.App.Member
    Private InActiveIncomeTypes As BL.App.IncomeTypes
    Private InUseIncomeTypes As BL.App.IncomeTypes

    Public Sub New(ByVal oMember As BL.App.Member)
        InitializeComponent()
        _oMember = oMember
        InUseIncomeTypes = oMember.IncomeTypes
    End Sub

    Private Sub IncomeTypes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        grdIncomeCodes.DataSource = Me._oMember.IncomeTypes.ActiveIncomeTypes
        grdIncomeCodes.DataBind()
        BindField(txtIncomeOtherDesc, "text", _oMember, "IncomeOtherDesc")
        BindField(txtIncomeOtherDesc, "enabled", _oMember, "HasOtherIncome")
        BindField(chkIsDirty, "checked", _oMember, "IsDirty")
        ' Needs at least one active income type, or Rows(0) has no row to select.
        grdIncomeCodes.Rows(0).Selected = True
    End Sub

    Private Sub cmdSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSave.Click

        Me.Close()

    End Sub

    Private Sub grdIncomeCodes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles grdIncomeCodes.KeyPress
        If e.KeyChar = " " Then
            ' Space toggles IsSelected on the active row and is marked handled so the grid does
            ' not also act on it.
            grdIncomeCodes.ActiveRow.Cells("IsSelected").Value = Not (grdIncomeCodes.ActiveRow.Cells("IsSelected").Value)
            e.Handled = True
        End If
    End Sub
End Class
