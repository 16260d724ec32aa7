Imports DrateRex.BL
Imports System.Data.SqlClient

Namespace Reports
''' <summary>
''' Report data: each method runs its report procedure with the filters given and returns
''' the rows as a compressed DataSet.
''' </summary>
Public Class StatisticsReportsServer
    Inherits Base


    ''' <summary>
    ''' Each instance creates its own ReportDisplay when it is constructed.
    ''' </summary>
    Private _oRptDsply As ReportDisplay = New ReportDisplay

    ''' <summary>
    ''' The agency key arrives as text and the dates as Date values. The eight counts, AC and fan
    ''' pairs for distributed, donated, remaining and purchased, go straight through as int with no
    ''' check here.
    ''' </summary>
    Public Function Statistics(ByVal nAgencyKey As String, ByVal dStartDt As Date, ByVal dEndDt As Date, ByVal nProgramYear As Integer, ByVal nDistributeAC As Integer, ByVal nDistributeFan As Integer, ByVal nDonateAC As Integer, ByVal nDonateFan As Integer, ByVal nInvRemainAC As Integer, ByVal nInvRemainFan As Integer, ByVal nPurchAC As Integer, ByVal nPurchFan As Integer) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptStatistics_sel"
        ' CInt(Val(...)) turns the agency text into an Integer. "12" gives 12, text with no
        ' leading digits gives 0, and a number outside the Integer range throws OverflowException.
        oCmd.Parameters.AddWithValue("@AgencyKey", CInt(Val(nAgencyKey)))
        oCmd.Parameters.AddWithValue("@StartDate", DateParam(dStartDt))
        oCmd.Parameters.AddWithValue("@EndDate", DateParam(dEndDt))
        oCmd.Parameters.AddWithValue("@ProgramYear", nProgramYear)
        oCmd.Parameters.AddWithValue("@DistributeAC", nDistributeAC)
        oCmd.Parameters.AddWithValue("@DistributeFan", nDistributeFan)
        oCmd.Parameters.AddWithValue("@DonateAC", nDonateAC)
        oCmd.Parameters.AddWithValue("@DonateFan", nDonateFan)
        oCmd.Parameters.AddWithValue("@InvRemainAC", nInvRemainAC)
        oCmd.Parameters.AddWithValue("@InvRemainFan", nInvRemainFan)
        oCmd.Parameters.AddWithValue("@PurchAC", nPurchAC)
        oCmd.Parameters.AddWithValue("@PurchFan", nPurchFan)
        Return RunSPCompressedDS(oCmd)
    End Function

    ''' <summary>
    ''' Calls the same rptStatistics_sel with the same twelve leading values, but here the dates
    ''' arrive as strings. Both variants rely on DateParam to take their date type.
    ''' </summary>
    Public Function StatisticsByFundProgram(ByVal nAgencyKey As String, ByVal dStartDt As String, ByVal dEndDt As String, ByVal nProgramYear As Integer, ByVal nDistributeAC As Integer, ByVal nDistributeFan As Integer, ByVal nDonateAC As Integer, ByVal nDonateFan As Integer, ByVal nInvRemainAC As Integer, ByVal nInvRemainFan As Integer, ByVal nPurchAC As Integer, ByVal nPurchFan As Integer, ByVal nEAPFPKey As Integer) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptStatistics_sel"
        oCmd.Parameters.AddWithValue("@AgencyKey", CInt(Val(nAgencyKey)))
        oCmd.Parameters.AddWithValue("@StartDate", DateParam(dStartDt))
        oCmd.Parameters.AddWithValue("@EndDate", DateParam(dEndDt))
        oCmd.Parameters.AddWithValue("@ProgramYear", nProgramYear)
        oCmd.Parameters.AddWithValue("@DistributeAC", nDistributeAC)
        oCmd.Parameters.AddWithValue("@DistributeFan", nDistributeFan)
        oCmd.Parameters.AddWithValue("@DonateAC", nDonateAC)
        oCmd.Parameters.AddWithValue("@DonateFan", nDonateFan)
        oCmd.Parameters.AddWithValue("@InvRemainAC", nInvRemainAC)
        oCmd.Parameters.AddWithValue("@InvRemainFan", nInvRemainFan)
        oCmd.Parameters.AddWithValue("@PurchAC", nPurchAC)
        oCmd.Parameters.AddWithValue("@PurchFan", nPurchFan)
        ' This extra parameter is the only thing this call sends that Statistics does not.
        oCmd.Parameters.AddWithValue("@EAPFPKey", nEAPFPKey)
        Return RunSPCompressedDS(oCmd)
    End Function

End Class

End Namespace
