Imports DrateRex.BL
Imports System.Data.SqlClient

Namespace Reports

''' <summary>
''' Report data: each method runs its report procedure with the filters given and returns
''' the rows as a compressed DataSet.
''' </summary>
Public Class AppActionsReport
    Inherits Base


    ''' <summary>
    ''' Each instance creates its own ReportDisplay as soon as it is constructed, before any report
    ''' method is called.
    ''' </summary>
    Private _oRptDsply As ReportDisplay = New ReportDisplay


    ''' <summary>
    ''' Sends the action, program year, date range and header agency to rptAppActions_sel with no
    ''' location filter, and returns whatever RunSPCompressedDS builds from the command.
    ''' </summary>
    Public Function AppActions(ByVal nActionKey As Integer, ByVal ProgramYear As Integer, ByVal dteStart As String, ByVal dteEnd As String, ByVal nHeaderAgencyKey As Integer) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptAppActions_sel"
        oCmd.Parameters.AddWithValue("@ActionKey", nActionKey)
        oCmd.Parameters.AddWithValue("@ProgramYear", ProgramYear)
        ' The dates arrive as text and go through DateParam rather than straight into the
        ' parameter, so both ends of the range are shaped the same way.
        oCmd.Parameters.AddWithValue("@StartDate", DateParam(dteStart))
        oCmd.Parameters.AddWithValue("@EndDate", DateParam(dteEnd))
        oCmd.Parameters.AddWithValue("@AgencyKey", nHeaderAgencyKey)
        Return RunSPCompressedDS(oCmd)
    End Function

    Public Function AppActionsByLocation(ByVal nActionKey As Integer, ByVal ProgramYear As Integer, ByVal sLocationKeys As String, ByVal nAgencyKey As Integer, ByVal dteStart As String, ByVal dteEnd As String) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptAppActions_sel"
        oCmd.Parameters.AddWithValue("@ActionKey", nActionKey)
        oCmd.Parameters.AddWithValue("@ProgramYear", ProgramYear)
        oCmd.Parameters.AddWithValue("@LocationKeys", KeysParam(sLocationKeys))
        oCmd.Parameters.AddWithValue("@AgencyKey", nAgencyKey)
        oCmd.Parameters.AddWithValue("@StartDate", DateParam(dteStart))
        oCmd.Parameters.AddWithValue("@EndDate", DateParam(dteEnd))
        Return RunSPCompressedDS(oCmd)
    End Function

End Class

End Namespace
