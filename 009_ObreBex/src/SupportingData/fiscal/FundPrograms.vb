Imports System.Data.SqlClient

Namespace SupportingData.fiscal

Partial Public Class FundPrograms

    ''' <summary>
    ''' The fund programs an agency uses (its own and the state-wide ones); 0 for nEAPFPKey gives
    ''' all of them.
    ''' </summary>
    Public Sub LoadExisting(ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean)
        Dim oCmd As SqlCommand = getRoeCommand()
        With oCmd
            .CommandText = "EAPFundPrograms_sel"
            .Parameters.Add("@AgencyKey", SqlDbType.Int).Value = nAgencyKey
            .Parameters.Add("@EAPFPKey", SqlDbType.Int).Value = nEAPFPKey
            .Parameters.Add("@JustActive", SqlDbType.Bit).Value = bJustActive
            .Parameters.Add("@JustAgency", SqlDbType.Bit).Value = bJustAgency
        End With
        FillFromSP(oCmd, "FundPrograms")
    End Sub

    ''' <summary>
    ''' The MaxBenefitAmount of the fund program's annual budget for the agency and program year
    ''' (0 when there is none).
    ''' </summary>
    Public Function FundProgramMaxBenefit(ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal nProgramYear As Integer) As Decimal
        Dim oCmd As SqlCommand = getRoeCommand()
        With oCmd
            .CommandText = "EAPFundProgramMaxBenefit_sel"
            .Parameters.Add("@AgencyKey", SqlDbType.Int).Value = nAgencyKey
            .Parameters.Add("@EAPFPKey", SqlDbType.Int).Value = nEAPFPKey
            .Parameters.Add("@ProgramYear", SqlDbType.Int).Value = nProgramYear
        End With
        Dim oDT As DataTable = runSPDS(oCmd, Nothing, True).Tables(0)
        If oDT.Rows.Count = 0 OrElse IsDBNull(oDT.Rows(0)("MaxBenefitAmount")) Then Return 0
        Return CDec(oDT.Rows(0)("MaxBenefitAmount"))
    End Function

    ''' <summary>
    ''' A state-wide fund program belongs to no agency (AgencyKey 0).
    ''' </summary>
    Public Function IsStateFundSrcByKey(ByVal nEAPFPKey As Integer) As Boolean
        Return FundAgencyByKey(nEAPFPKey) = 0
    End Function

    Private Sub SaveFundPrograms(ByVal oDTFundPrograms As DataTable, ByVal oDTAnnualBudgets As DataTable, ByRef oTr As SqlTransaction)
        For Each row As DataRow In oDTFundPrograms.Rows
            Dim nOldKey As Integer = CInt(row("EAPFPKey"))
            Dim nNewKey As Integer = RunSPForRow("EAPFundPrograms_cod", row, "EAPFPKey", oTr)
            ' Budgets of a new fund program follow its new key (no budget changed: the client sends
            ' a table without columns).
            If Not oDTAnnualBudgets.Columns.Contains("EAPFPKey") Then Continue For
            For Each oBudget As DataRow In oDTAnnualBudgets.Select("EAPFPKey = " & nOldKey.ToString)
                oBudget("EAPFPKey") = nNewKey
            Next
        Next
    End Sub

    Private Sub SaveAnnualBudgets(ByVal oDT As DataTable, ByRef oTr As SqlTransaction)
        For Each row As DataRow In oDT.Rows
            RunSPForRow("EAPAnnualBudgets_cod", row, "", oTr)
        Next
    End Sub

    Private Sub DeleteFundPrograms(ByVal oDT As DataTable, ByRef oTr As SqlTransaction)
        For Each row As DataRow In oDT.Rows
            RunSPForRow("EAPFundPrograms_del", row, "", oTr)
        Next
    End Sub

    Private Sub DeleteAnnualBudgets(ByVal oDT As DataTable, ByRef oTr As SqlTransaction)
        For Each row As DataRow In oDT.Rows
            RunSPForRow("EAPAnnualBudgets_del", row, "", oTr)
        Next
    End Sub
End Class

End Namespace
