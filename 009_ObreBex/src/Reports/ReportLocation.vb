Imports System.Web

Namespace Reports
Module ReportLocation
    ''' <summary>
    '''     Returns the physical server location of the report directory 
    '''     to maintain portability. Currently this is always assumed to be a 
    '''     subfolder of the application running the report
    ''' </summary>
    Public Function ReportLocationPath() As String
        Dim Location As String
        Const REPORTFOLDER As String = "reports\"

        ' AppDomainAppPath ends with a backslash, so C:\app\ becomes C:\app\reports\.
        Location = HttpRuntime.AppDomainAppPath.ToString() & REPORTFOLDER

        Return Location

    End Function
End Module
End Namespace
