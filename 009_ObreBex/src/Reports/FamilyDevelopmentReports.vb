Imports DrateRex.BL
Imports System.Data.SqlClient

Namespace Reports

''' <summary>
''' The family development reports of an application: a matrix assessment, the score sheet
''' comparing assessments, and an action plan with its goals.
''' </summary>
Public Class FamilyDevelopmentReports
    Inherits Base

    Public Function FamilyDevelopmentReport(ByVal MatrixAssessmentKey As Integer) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptFamilyDevelopment_sel"
        oCmd.Parameters.AddWithValue("@MatrixAssessmentKey", MatrixAssessmentKey)
        Return RunSPCompressedDS(oCmd)
    End Function

    ''' <summary>
    ''' Up to four assessments; the keys not used are 0.
    ''' </summary>
    Public Function MatrixScoreSheet(ByVal MatrixAssessmentKey1 As Integer, ByVal MatrixAssessmentKey2 As Integer, ByVal MatrixAssessmentKey3 As Integer, ByVal MatrixAssessmentKey4 As Integer) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptFamilyMatrixScoreSheet_sel"
        oCmd.Parameters.AddWithValue("@MatrixAssessmentKey1", MatrixAssessmentKey1)
        oCmd.Parameters.AddWithValue("@MatrixAssessmentKey2", MatrixAssessmentKey2)
        oCmd.Parameters.AddWithValue("@MatrixAssessmentKey3", MatrixAssessmentKey3)
        oCmd.Parameters.AddWithValue("@MatrixAssessmentKey4", MatrixAssessmentKey4)
        Return RunSPCompressedDS(oCmd)
    End Function

    Public Function ActionPlanReport(ByVal ActionPlanKey As Integer) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptFDActionPlan_sel"
        oCmd.Parameters.AddWithValue("@ActionPlanKey", ActionPlanKey)
        Return RunSPCompressedDS(oCmd)
    End Function

End Class

End Namespace
