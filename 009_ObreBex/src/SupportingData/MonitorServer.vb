' Serves monitoring data as compressed DataSets. Each public method builds one stored-procedure
' command and returns every result set it yields, with schema, through RunSPCompressedDS.
' FixDSTimes rewrites serialized timestamps into a plain date-and-time form, changing the caller's
' string in place.
Imports Normetra.Data
Imports System.Text.RegularExpressions
Imports System.Security.Cryptography
Imports System.Data.SqlClient

Namespace SupportingData
Public Class MonitorServer
    Inherits Base
    Public Sub New()
        MyBase.New()
    End Sub
    Public Function GetMonitorCriteria(ByVal AgencyKey As Integer) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        With oCmd
            .CommandText = "dbo.EAPMonitorCriteria_sel"
            .Parameters.Add(New SqlParameter("@AgencyKey", SqlDbType.Int, 4, ParameterDirection.Input, False, 0, 0, Nothing, DataRowVersion.Current, AgencyKey))
        End With
        Return RunSPCompressedDS(oCmd)
    End Function
    Public Function GetSessionData(Optional ByVal SessionKey As Integer = 0, Optional ByVal AgencyKey As Integer = 0) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        Dim oDS As DataSet = Nothing
        With oCmd
            ' Key 0 with an agency: the agency's sessions and the lists a session uses.
            .CommandText = IIf(SessionKey = 0, "dbo.EAPMonitorSessionList_sel", "dbo.EAPMonitorSession_sel")
            ' Both keys are sent whichever procedure runs, so each procedure receives @SessionKey
            ' and @AgencyKey even when one of them is 0.
            .Parameters.Add(New SqlParameter("@SessionKey", SqlDbType.Int, 4, ParameterDirection.Input, False, 0, 0, Nothing, DataRowVersion.Current, SessionKey))
            .Parameters.Add(New SqlParameter("@AgencyKey", SqlDbType.Int, 4, ParameterDirection.Input, False, 0, 0, Nothing, DataRowVersion.Current, AgencyKey))
        End With
        Return RunSPCompressedDS(oCmd)
    End Function
    Private Sub FixDSTimes(ByRef TheText As String)
        Dim objRegex As Regex
        Dim sTimeFix As String
        ' Matches text shaped like yyyy-MM-ddThh:mm:ss.fffffff-hh:mm. The date separators may be a
        ' dash, slash, space or dot, and are kept. The hour runs 00 to 24. The dot is required,
        ' with up to seven fraction digits. Only a negative offset matches, so text with a +
        ' offset or Z is left unchanged.
        objRegex = New Regex("(?<Year>((19|20)\d\d))(?<YMSep>([- /.]))(?<Month>((0[1-9]|1[012])))(?<MDSep>([- /.]))(?<Day>((0[1-9]|[12]\d|3[01])))(?<TheT>(T))(?<Hour>(([01]\d|2[0-4])))(?<Colon1>(:))(?<Minute>(([0-5]\d)))(?<Colon2>(:))(?<Second>(([0-5]\d)))(?<Dot>(\.))(?<FPS>((\d{0,7})))(?<Dash>(-))(?<UTCHour>(([01]\d|2[0-4])))(?<UTCColon>(:))(?<UTCMinute>(([0-5]\d)))")

        ' Replaces the T with a space and drops the fraction and the offset, so the shape above
        ' becomes yyyy-MM-dd hh:mm:ss.
        sTimeFix = objRegex.Replace(TheText, "${Year}${YMSep}${Month}${MDSep}${Day} ${Hour}${Colon1}${Minute}${Colon2}${Second}")

        TheText = sTimeFix

    End Sub
End Class
End Namespace
