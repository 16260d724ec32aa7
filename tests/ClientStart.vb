Imports System.IO
Imports System.Windows.Forms
Imports Timer = System.Windows.Forms.Timer
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.DrateRexData
Imports DrateRex.BL.RIAAInitData
Imports DrateRex.BL.Security
Imports Normetra.Utils

''' <summary>
''' The client's start as the program makes it, for the tests that go through the client's classes:
''' the program's settings file (rappset.riaa), identity and principal, the agency, users and
''' locations from the server (RIAAInit), the login and the download of the cached support data.
''' The forms of the start are answered as a user would.
''' </summary>
Public Module ClientStart

    ''' <summary>
    ''' Starts the client against the running server and signs the user in for the agency.
    ''' </summary>
    Public Function SignIn(ByVal nAgencyKey As Integer, ByVal sLogin As String, ByVal sPassword As String) As RIAAIdentity
        Dim sAppPath As String = FileSystem.ApplicationPath()
        Dim sSettings As String = sAppPath & "riaa.settings.config"
        ' The settings of an earlier start are written when finalized: that is over before the file is reset.
        GC.Collect() : GC.WaitForPendingFinalizers()
        If File.Exists(sSettings) Then File.SetAttributes(sSettings, FileAttributes.Normal)
        File.Copy(sAppPath & "rappset.riaa", sSettings, True)

        ' The program asks the server first (the update, Ping.IsOnline), which also sets up the web
        ' client classes before the principal is put in place.
        Ping.IsOnline()
        Dim oIdentity As RIAAIdentity = RIAAIdentity.LoadIdentity()
        RIAAPrincipal.Start(oIdentity)
        UseIdentity(oIdentity)
        Dim oAgencyAnswer As Timer = AnswerSelectAgency(nAgencyKey)
        RIAAInit.InitDataPull()
        Dim oLocationAnswer As Timer = AnswerSelectLocation()
        Dim oLoginAnswer As Timer = AnswerLoginForm(sLogin, sPassword)
        Try
            RIAAPrincipal.Login()
        Finally
            ' A form that did not come up is not waited for any longer.
            oAgencyAnswer.Stop()
            oLocationAnswer.Stop()
            oLoginAnswer.Stop()
        End Try
        DataDownload.DownloadAll()
        Return oIdentity
    End Function

    ''' <summary>
    ''' The download and the web-service and report wrappers keep the identity of the program's start
    ''' in shared fields (the program starts once a process, the tests once a test): a new start gets
    ''' them on its own identity.
    ''' </summary>
    Public Sub UseIdentity(ByVal oIdentity As RIAAIdentity)
        GetType(DataDownload).GetField("oUser", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, oIdentity)
        GetType(RIAAWServiceProxy).GetProperty("oUser", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, oIdentity)
        GetType(RIAAReportProxy).GetProperty("oUser", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, oIdentity)
    End Sub

    ''' <summary>
    ''' Types into the login form once it is shown, as a user would, and presses OK.
    ''' </summary>
    Public Function AnswerLoginForm(ByVal sLogin As String, ByVal sPassword As String) As Timer
        Return WhenShown("RIAALoginForm",
            Sub(oForm)
                oForm.Controls.Find("txtUserName", True)(0).Text = sLogin
                oForm.Controls.Find("txtPassword", True)(0).Text = sPassword
                CType(oForm.Controls.Find("cmdOK", True)(0), Button).PerformClick()
            End Sub)
    End Function

    ''' <summary>
    ''' Picks the agency in the first start's agency list and presses Continue.
    ''' </summary>
    Public Function AnswerSelectAgency(ByVal nAgencyKey As Integer) As Timer
        Return WhenShown("SelectAgency",
            Sub(oForm)
                Dim lv As ListView = CType(oForm.Controls.Find("lvAgency", True)(0), ListView)
                For Each oItem As ListViewItem In lv.Items
                    oItem.Selected = (oItem.Text = nAgencyKey.ToString)
                Next
                CType(oForm.Controls.Find("btnContinue", True)(0), Button).PerformClick()
            End Sub)
    End Function

    ''' <summary>
    ''' Keeps the location the login offers (the user's default one, else the first) and presses OK.
    ''' </summary>
    Public Function AnswerSelectLocation() As Timer
        Return WhenShown("SelectLocation",
            Sub(oForm)
                Dim lv As ListView = CType(oForm.Controls.Find("lvAgencyLocations", True)(0), ListView)
                If lv.SelectedItems.Count = 0 AndAlso lv.Items.Count > 0 Then lv.Items(0).Selected = True
                CType(oForm.Controls.Find("cmdOK", True)(0), Button).PerformClick()
            End Sub)
    End Function

    ' Runs the answer once the form of that name is visible, until it has closed.
    Private Function WhenShown(ByVal sFormName As String, ByVal oAnswer As Action(Of Form)) As Timer
        Dim oTimer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler oTimer.Tick,
            Sub()
                For Each oForm As Form In System.Windows.Forms.Application.OpenForms
                    If oForm.GetType().Name = sFormName AndAlso oForm.Visible Then
                        oAnswer(oForm)
                        If Not oForm.Visible Then oTimer.Stop()
                        Exit For
                    End If
                Next
            End Sub
        oTimer.Start()
        Return oTimer
    End Function

End Module
