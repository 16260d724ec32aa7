Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.Security
Imports DrateRex.BL.CymeNia

''' <summary>
''' Current Budget Utilization: the budget amounts the service reports for the acting agency
''' (GetCurrentBudgetAmounts), limited to the program year the form is opened for. Read only.
''' </summary>
Public Class CurrentBudgetUtilizationFrm
    Inherits RIAAFormBase

    Private _nProgramYear As Integer
    Private WithEvents oUser As RIAAIdentity = CType(System.Threading.Thread.CurrentPrincipal.Identity, RIAAIdentity)

    Public Sub New(ByVal nProgramYear As Integer)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        _nProgramYear = nProgramYear

    End Sub

    Private Sub CurrentBudgetUtilizationFrm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Working()
            Me.Label1.Text = "Current budget utilization for program year " & _nProgramYear.ToString
            Dim dtBudgets As DataTable = RIAAWServiceProxy.GetCurrentBudgetAmounts(oUser.ActAsAgencyKey)
            Dim dvBudgets As New DataView(dtBudgets)
            If dtBudgets.Columns.Contains("ProgramYear") Then dvBudgets.RowFilter = "ProgramYear = " & _nProgramYear.ToString
            Me.ugdBudgets.DataSource = dvBudgets
        Catch exOffline As IsNotOnlineException
            MessageBox.Show("The budget amounts come from the server, and the server cannot be reached.", "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Catch ex As Exception
            Dim _oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            NotWorking()
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

End Class
