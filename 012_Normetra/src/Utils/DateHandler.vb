' Strips a negative UTC offset such as -05:00 from ISO-style date-times anywhere in a text,
' keeping the written wall-clock time without converting it. Two shared regexes run in turn, one
' for times with fractional seconds and one for times without.
Imports Microsoft.VisualBasic
Imports System.Text.RegularExpressions

Namespace Utils
    Public Class DateHandler

        ''' <summary>
        ''' Matches only a - offset, so a + offset or a trailing Z is left as it is. The fraction
        ''' may have zero to seven digits, so 10:30:00.-05:00 also matches.
        ''' </summary>
        Private Const UTCPattern As String = "" & _
            "(?<Year>((19|20)\d\d))" & _
            "(?<YMSep>([- /.]))" & _
            "(?<Month>((0[1-9]|1[012])))" & _
            "(?<MDSep>([- /.]))" & _
            "(?<Day>((0[1-9]|[12]\d|3[01])))" & _
            "(?<TheT>(T))" & _
            "(?<Hour>(([01]\d|2[0-4])))" & _
            "(?<Colon1>(:))" & _
            "(?<Minute>(([0-5]\d)))" & _
            "(?<Colon2>(:))" & _
            "(?<Second>(([0-5]\d)))" & _
            "(?<Dot>(\.))" & _
            "(?<FPS>((\d{0,7})))" & _
            "(?<Dash>(-))" & _
            "(?<UTCHour>(([01]\d|2[0-4])))" & _
            "(?<UTCColon>(:))" & _
            "(?<UTCMinute>(([0-5]\d)))"

        Private Const UTCReplacement As String = "" & _
        "${Year}${YMSep}${Month}${MDSep}${Day}${TheT}${Hour}${Colon1}${Minute}${Colon2}${Second}${Dot}${FPS}"
        Private Const UTCPattern2 As String = "" & _
        "(?<Year>((19|20)\d\d))" & _
        "(?<YMSep>([- /.]))" & _
        "(?<Month>((0[1-9]|1[012])))" & _
        "(?<MDSep>([- /.]))" & _
        "(?<Day>((0[1-9]|[12]\d|3[01])))" & _
        "(?<TheT>(T))" & _
        "(?<Hour>(([01]\d|2[0-4])))" & _
        "(?<Colon1>(:))" & _
        "(?<Minute>(([0-5]\d)))" & _
        "(?<Colon2>(:))" & _
        "(?<Second>(([0-5]\d)))" & _
        "(?<Dash>(-))" & _
        "(?<UTCHour>(([01]\d|2[0-4])))" & _
        "(?<UTCColon>(:))" & _
        "(?<UTCMinute>(([0-5]\d)))"

        Private Const UTCReplacement2 As String = "" & _
        "${Year}${YMSep}${Month}${MDSep}${Day}${TheT}${Hour}${Colon1}${Minute}${Colon2}${Second}"


        Private Shared UTCRegexObj As Regex = New Regex(UTCPattern)
        Private Shared UTCRegexObj2 As Regex = New Regex(UTCPattern2)

        Public Shared Sub RemoveTimeZone(ByRef TheText As String)

            'now remove all time zones if dates contained
            TheText = UTCRegexObj.Replace(TheText, UTCReplacement)
            ' After the first pass no offset is left behind a fraction, so this pass changes only
            ' times without one, e.g. 2021-03-04T05:06:07-08:00 becomes 2021-03-04T05:06:07.
            TheText = UTCRegexObj2.Replace(TheText, UTCReplacement2)

        End Sub

    End Class

End Namespace
