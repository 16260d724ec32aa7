Imports DrateRex.BL
Imports System.Data.SqlClient

Namespace Reports
''' <summary>
''' Report data: each method runs its report procedure with the filters given and returns
''' the rows as a compressed DataSet.
''' </summary>
Public Class BenefitsReportSErver
    Inherits Base

    ''' <summary>
    ''' Each instance creates its own ReportDisplay when it is constructed.
    ''' </summary>
    Private _oRptDsply As ReportDisplay = New ReportDisplay

    ''' <summary>
    ''' Here the dates come in as Date values, yet they still go through DateParam, as the String
    ''' dates in the other classes do. DateDifference is passed through unchanged as an int.
    ''' </summary>
    Public Function SecondaryBenefit(ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal DateDifference As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptSecondaryBenefit_sel"
        oCmd.Parameters.AddWithValue("@AgencyKey", nAgencyKey)
        oCmd.Parameters.AddWithValue("@EAPFPKey", nEAPFPKey)
        oCmd.Parameters.AddWithValue("@DateDifference", DateDifference)
        oCmd.Parameters.AddWithValue("@StartDate", DateParam(StartDate))
        oCmd.Parameters.AddWithValue("@EndDate", DateParam(EndDate))
        Return RunSPCompressedDS(oCmd)
    End Function

    ''' <summary>
    ''' Has the same shape as SecondaryBenefit but calls rptBenefitsByPoverty_sel, with the Integer
    ''' PovertyPercentage in place of DateDifference. No range check is made on it here, so any
    ''' Integer reaches the procedure.
    ''' </summary>
    Public Function BenefitsByPoverty(ByVal nAgencyKey As Integer, ByVal nEAPFPKey As Integer, ByVal PovertyPercentage As Integer, ByVal StartDate As Date, ByVal EndDate As Date) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptBenefitsByPoverty_sel"
        oCmd.Parameters.AddWithValue("@AgencyKey", nAgencyKey)
        oCmd.Parameters.AddWithValue("@EAPFPKey", nEAPFPKey)
        oCmd.Parameters.AddWithValue("@PovertyPercentage", PovertyPercentage)
        oCmd.Parameters.AddWithValue("@StartDate", DateParam(StartDate))
        oCmd.Parameters.AddWithValue("@EndDate", DateParam(EndDate))
        Return RunSPCompressedDS(oCmd)
    End Function

End Class
End namespace
