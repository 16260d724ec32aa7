Imports DrateRex.BL
Imports System.Data.SqlClient

Namespace Reports

''' <summary>
''' Report data: each method runs its report procedure with the filters given and returns
''' the rows as a compressed DataSet.
''' </summary>
Public Class ApplicantNotificationReport
    Inherits Base


    ''' <summary>
    ''' Each instance creates its own ReportDisplay when it is constructed.
    ''' </summary>
    Private _oRptDsply As ReportDisplay = New ReportDisplay

    Public Function NotificationLetters(ByVal nAgencyKey As Integer, ByVal nApplicationKey As Integer, ByVal nPrintNmbr As Integer) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptNotificationLetters_sel"
        oCmd.Parameters.AddWithValue("@AgencyKey", nAgencyKey)
        oCmd.Parameters.AddWithValue("@ApplicationKey", nApplicationKey)
        oCmd.Parameters.AddWithValue("@PrintNmbr", nPrintNmbr)
        Return RunSPCompressedDS(oCmd)
    End Function

    ''' <summary>
    ''' Runs NotificationLetters_upd for one application, print number and batch. It returns True
    ''' once runSP comes back and has no path that returns False, so the result carries nothing
    ''' beyond the call having returned.
    ''' </summary>
    Public Function UpdateNotificationLetters(ByVal nAgencyKey As Integer, ByVal nApplicationKey As Integer, ByVal nPrintNmbr As Integer, ByVal nBatchNmbr As Integer) As Boolean
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "NotificationLetters_upd"
        oCmd.Parameters.AddWithValue("@AgencyKey", nAgencyKey)
        oCmd.Parameters.AddWithValue("@ApplicationKey", nApplicationKey)
        oCmd.Parameters.AddWithValue("@PrintNmbr", nPrintNmbr)
        oCmd.Parameters.AddWithValue("@BatchNmbr", nBatchNmbr)
        runSP(oCmd)
        Return True
    End Function

    Public Function NotificationLettersByFS(ByVal nAgencyKey As Integer, ByVal sFundingSources As String, ByVal nPrintNmbr As Integer, ByVal bGroupByLocation As Boolean) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptNotificationLetters_sel"
        oCmd.Parameters.AddWithValue("@AgencyKey", nAgencyKey)
        ' The whole funding-source list goes in as one string through KeysParam. @GroupByLocation
        ' is sent as a bit because the argument is Boolean.
        oCmd.Parameters.AddWithValue("@EAPFPKeys", KeysParam(sFundingSources))
        oCmd.Parameters.AddWithValue("@PrintNmbr", nPrintNmbr)
        oCmd.Parameters.AddWithValue("@GroupByLocation", bGroupByLocation)
        Return RunSPCompressedDS(oCmd)
    End Function

    ''' <summary>
    ''' Sends the update procedure the same four values as NotificationLettersByFS. Unlike
    ''' UpdateNotificationLetters, it sends no batch number. It also returns True whenever runSP
    ''' returns.
    ''' </summary>
    Public Function UpdateNotificationLettersByFS(ByVal nAgencyKey As Integer, ByVal sFundingSources As String, ByVal nPrintNmbr As Integer, ByVal bGroupByLocation As Boolean) As Boolean
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "NotificationLetters_upd"
        oCmd.Parameters.AddWithValue("@AgencyKey", nAgencyKey)
        oCmd.Parameters.AddWithValue("@EAPFPKeys", KeysParam(sFundingSources))
        oCmd.Parameters.AddWithValue("@PrintNmbr", nPrintNmbr)
        oCmd.Parameters.AddWithValue("@GroupByLocation", bGroupByLocation)
        runSP(oCmd)
        Return True
    End Function

    Public Function NotificationLettersByBatch(ByVal nAgencyKey As Integer, ByVal nBatchNmbr As Integer, ByVal nPrintNmbr As Integer) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptNotificationLetters_sel"
        oCmd.Parameters.AddWithValue("@AgencyKey", nAgencyKey)
        oCmd.Parameters.AddWithValue("@BatchNmbr", nBatchNmbr)
        oCmd.Parameters.AddWithValue("@PrintNmbr", nPrintNmbr)
        Return RunSPCompressedDS(oCmd)
    End Function

End Class
End Namespace
