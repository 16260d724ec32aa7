Imports System.Globalization

Namespace Reports

''' <summary>
''' The report filters as the report procedures take them: a missing date or an empty key list
''' goes in as NULL, which the procedures read as no limit.
''' </summary>
Friend Module ReportParameters

    ''' <summary>
    ''' A date the client sends as text ("MM/dd/yyyy"); "" for no limit.
    ''' </summary>
    Friend Function DateParam(ByVal sDate As String) As Object
        If sDate Is Nothing OrElse sDate.Trim = "" Then Return DBNull.Value
        Return Date.Parse(sDate, CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' A date the client sends as a date; an unset date (Nothing) for no limit.
    ''' </summary>
    Friend Function DateParam(ByVal dDate As Date) As Object
        If dDate = Date.MinValue Then Return DBNull.Value
        Return dDate
    End Function

    ''' <summary>
    ''' A comma list of keys ("3, 5"), without blanks; "" or a list holding -1 ("All") for no limit.
    ''' </summary>
    Friend Function KeysParam(ByVal sKeys As String) As Object
        If sKeys Is Nothing Then Return DBNull.Value
        sKeys = sKeys.Replace(" ", "").Trim(","c)
        If sKeys = "" OrElse Array.IndexOf(sKeys.Split(","c), "-1") >= 0 Then Return DBNull.Value
        Return sKeys
    End Function

End Module

End Namespace
