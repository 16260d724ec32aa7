''' <summary>
''' The window shown while the program starts and checks for updates (DLLDownload).
''' </summary>
Public Class SplashScreen

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
