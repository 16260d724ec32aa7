Imports System.Runtime.CompilerServices
Imports DrateRex.Setup.DalvoRia
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.RIAAInitData
Imports DrateRex.BL.DrateRexData

''' <summary>
''' The start of the program: the update check, the identity, the agency, users and locations,
''' the login, the data download and then MainForm.
''' </summary>
Module Program

    Public Sub Main()
        Application.EnableVisualStyles()

        ' The update may replace the program's DLLs, so it runs before any of them is loaded:
        ' Start (which uses them) is compiled only after it.
        If Not DLLDownload.StartDLLDownload() AndAlso Ping.IsOnline() Then Exit Sub

        Start()
    End Sub

    <MethodImpl(MethodImplOptions.NoInlining)>
    Private Sub Start()
        Dim oIdentity As RIAAIdentity = RIAAIdentity.LoadIdentity()
        RIAAPrincipal.Start(oIdentity)

        Try
            Try
                RIAAInit.InitDataPull()
            Catch ex As IsNotOnlineException
                ' Offline: the cached agencies, users and locations files are used.
            End Try

            RIAAPrincipal.Login()

            DataDownload.DownloadAll()
        Catch ex As Exception
            ' A cancelled login ends the program without a message.
            If ex.Message <> "" Then MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End Try

        Application.Run(New MainForm)
    End Sub

End Module
