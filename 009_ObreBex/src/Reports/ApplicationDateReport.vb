Imports DrateRex.BL
Imports System.Data.SqlClient

Namespace Reports

''' <summary>
''' Report data: each method runs its report procedure with the filters given and returns
''' the rows as a compressed DataSet.
''' </summary>
Public Class ApplicationDateReport
    Inherits Base


    ''' <summary>
    ''' Each instance creates its own ReportDisplay when it is constructed.
    ''' </summary>
    Private _oRptDsply As ReportDisplay = New ReportDisplay

    ''' <summary>
    ''' nProgramYear is declared as String and is converted below, while the status and location
    ''' lists stay strings and go through KeysParam.
    ''' </summary>
    Public Function ApplicationDates(ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nProgramYear As String, ByVal sEAPStati As String, ByVal sAgencyLoci As String, ByVal bSpecialReview As Boolean) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptApplicationDate_sel"
        oCmd.Parameters.AddWithValue("@AgencyKey", nAgencyKey)
        oCmd.Parameters.AddWithValue("@StartDate", DateParam(dteStart))
        oCmd.Parameters.AddWithValue("@EndDate", DateParam(dteEnd))
        ' Val reads the leading numeric part of the text and CInt rounds it to an Integer. For
        ' example, "2023" and "2023x" both give 2023, and empty or non-numeric text gives 0. A
        ' value beyond the Integer range throws OverflowException.
        oCmd.Parameters.AddWithValue("@ProgramYear", CInt(Val(nProgramYear)))
        oCmd.Parameters.AddWithValue("@StatusKeys", KeysParam(sEAPStati))
        oCmd.Parameters.AddWithValue("@LocationKeys", KeysParam(sAgencyLoci))
        oCmd.Parameters.AddWithValue("@SpecialReview", bSpecialReview)
        Return RunSPCompressedDS(oCmd)
    End Function

End Class

End namespace
