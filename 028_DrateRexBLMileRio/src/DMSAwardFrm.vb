Imports DrateRex.BL.CymeNia.RIAAWServiceProxy
Imports DrateRex.BL.CymeNia
Imports Infragistics.Win.UltraWinGrid
Imports DrateRex.BL.EVDELINFundSrc
Imports DrateRex.BL.CymeNia.ADMS.Claims
Imports DrateRex.BL.Security

Public Class DMSAwardFrm

    Private _ProgramKey As Integer = 0
    Private _SelectedDevelopmentProgramKey As Integer = 0
    Private _OriginalDevelopmentProgramKey As Integer = 0
    Private _SelectedBudget As AnnualBudget
    Private _oUser As RIAAIdentity

    Private Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Sub New(ByVal ProgramKey As Integer, ByVal DevelopmentProgramKey As Integer, ByVal SelectedBudget As AnnualBudget, ByVal oUser As RIAAIdentity)
        Me.New()
        _ProgramKey = ProgramKey
        _SelectedDevelopmentProgramKey = DevelopmentProgramKey
        _OriginalDevelopmentProgramKey = DevelopmentProgramKey
        _SelectedBudget = SelectedBudget
        _oUser = oUser
        Me.cmdCancel.Text = "Cancel"
    End Sub

    Private Sub DMSAwardFrm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Public Property DevelopmentProgramKey() As Integer
        Get
            Return _SelectedDevelopmentProgramKey
        End Get
        Set(ByVal value As Integer)
            _SelectedDevelopmentProgramKey = value
        End Set
    End Property

    Private Sub DMSAwardFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim oList As New List(Of String)
        Dim oRow As UltraGridRow
        oList.Add(_ProgramKey)
        Dim oAgency As New AlleRix.Agency(True)
        FormData.Merge(ADMS_GetAvailableRIAAEAPAwards(oList, oAgency.OrganizationKey))

        'Check current Award selected
        For Each oRow In Me.grdLineItems.Rows
            ' If no row matches the incoming key, nothing is ticked and no row is made active.
            If oRow.Cells("DevelopmentProgramKey").Value = _SelectedDevelopmentProgramKey Then
                Me.grdLineItems.ActiveRow = oRow
                Me.grdLineItems.ActiveRow.Cells("Selected").Value = True
                Exit For
            End If
        Next
        ' Load overrides the "Cancel" caption set in the constructor, so the form opens in the
        ' Close state.
        Me.cmdCancel.Text = "Close"
    End Sub

    Private Sub grdLineItems_CellChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles grdLineItems.CellChange
        Dim oRow As UltraGridRow
        If e.Cell.Column.Key = "Selected" Then
            For Each oRow In Me.grdLineItems.Rows
                ' Unticking every row with a different key keeps at most one award selected. Rows
                ' sharing the clicked row's key are left as they are.
                If oRow.Cells("DevelopmentProgramKey").Value <> e.Cell.Row.Cells("DevelopmentProgramKey").Value Then
                    oRow.Cells("Selected").Value = False
                End If
            Next
            Me.cmdCancel.Text = "Cancel"

        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' The button caption doubles as the edit state: "Close" means the selection matches what
        ' was loaded or saved, and "Cancel" means the user changed it. On Close, the returned key
        ' comes from the ticked row, else from the active row. If neither exists, the key passed in
        ' is kept.
        If Me.cmdCancel.Text = "Close" Then
            If Me.grdLineItems.Rows.Count > 0 AndAlso Me.grdLineItems.ActiveRow IsNot Nothing Then
                _SelectedDevelopmentProgramKey = Me.grdLineItems.ActiveRow.Cells("DevelopmentProgramKey").Value
            End If
            _SelectedDevelopmentProgramKey = GetTickedDevelopmentProgramKey(_SelectedDevelopmentProgramKey)
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            ' Cancel restores the key loaded or last saved and re-ticks only the matching
            ' rows, then returns to the Close state.
            _SelectedDevelopmentProgramKey = _OriginalDevelopmentProgramKey
            Dim oRow As UltraGridRow
            For Each oRow In Me.grdLineItems.Rows
                'Set row
                If oRow.Cells("DevelopmentProgramKey").Value = _SelectedDevelopmentProgramKey Then
                    Me.grdLineItems.ActiveRow = oRow
                    Me.grdLineItems.ActiveRow.Cells("Selected").Value = True
                Else
                    oRow.Cells("Selected").Value = False
                End If
                Me.cmdCancel.Text = "Close"
            Next
        End If
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        'Save the change
        UpdEAPAgencyFundPrograms(_SelectedBudget.ProgramYear, _SelectedBudget.EAPFPKey, _SelectedBudget.ADMS_ProgramLineItemKey)
        MessageBox.Show("Save Complete")
        _OriginalDevelopmentProgramKey = GetTickedDevelopmentProgramKey(_OriginalDevelopmentProgramKey)
        ' After saving, the next click on the button closes the form and returns the ticked row's
        ' key.
        Me.cmdCancel.Text = "Close"
    End Sub

    Private Function GetTickedDevelopmentProgramKey(ByVal DefaultKey As Integer) As Integer
        Dim oRow As UltraGridRow
        For Each oRow In Me.grdLineItems.Rows
            If TypeOf oRow.Cells("Selected").Value Is Boolean AndAlso CBool(oRow.Cells("Selected").Value) Then
                Return oRow.Cells("DevelopmentProgramKey").Value
            End If
        Next
        Return DefaultKey
    End Function

End Class
