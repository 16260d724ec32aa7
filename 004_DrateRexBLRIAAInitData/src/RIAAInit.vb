Imports DrateRex.BL.DrateRexData
Imports DrateRex.BL.Security

Public Class RIAAInit

#Region " Data Download "
    Public Shared Sub InitDataPull()

        Dim nAgencyKey As Integer = -1
        ' The current principal must already carry an RIAAIdentity; any other identity type makes
        ' this cast throw.
        Dim ri As RIAAIdentity = CType(Threading.Thread.CurrentPrincipal.Identity, RIAAIdentity)
        Dim bOfflineMode As Boolean = False


        '---------------------------------------------------------------------
        'Setup Common Cached File Variables
        '---------------------------------------------------------------------
        Try
            ' Settings come from the first row of the config table. Any failure here is swallowed,
            ' so later fields keep their earlier values and start-up continues.
            Call DataDownload.RIAAConfigData()
            ri.UserLicense = CStr(DataDownload.RIAAConfigDataTbl.Rows(0)("License"))
            ri.UserCountyLabel = CStr(DataDownload.RIAAConfigDataTbl.Rows(0)("CountyLabel"))
            ri.ActiveUsersAllowed = System.Convert.ToInt32(DataDownload.RIAAConfigDataTbl.Rows(0)("ActiveUsersAllowed"))
            ri.TotalActiveUserCount = CInt(DataDownload.RIAAConfigDataTbl.Rows(0)("ActiveUserCount"))
            ' Only the exact, case-sensitive licence "RBSioux" maps to South Dakota; every other
            ' licence gets Indiana.
            ri.DefaultStateAbbrev = CStr(IIf(ri.UserLicense.Equals("RBSioux"), "SD", "IN"))
            ri.DefaultStateName = CStr(IIf(ri.UserLicense.Equals("RBSioux"), "South Dakota", "Indiana"))
        Catch ex As Exception
        End Try

        Dim strAgencyFile As String = Normetra.Utils.FileSystem.ApplicationPath() & ri.ApplicationSettings("AgenciesData")
        Dim strAgencyLocFile As String = Normetra.Utils.FileSystem.ApplicationPath() & ri.ApplicationSettings("AgencyLocationsData")
        Dim strUserFile As String = Normetra.Utils.FileSystem.ApplicationPath() & ri.ApplicationSettings("UsersData")
        ' A negative key means no agency has been chosen yet. CInt throws if the setting is blank
        ' or not numeric.
        nAgencyKey = CInt(ri.ApplicationSettings("AgencyKey"))


        '---------------------------------------------------------------------
        'ONLINE MODE:  call Web service to retrieve AgencyData
        'Determine if user is running in “Online” or “Offline” mode.  If online, we download all master 
        'data files.  If offline, we don’t download data, instead working with cached files saved from
        'previous download.
        '---------------------------------------------------------------------
        Try
            ' Setting the overload to false will download only if necessary (based on timestamp),
            ' true overrides base computation.
            Call DataDownload.AgencyData(False)

        Catch ex As IsNotOnlineException
            ' Offline start-up is allowed only when an agency file cached by an earlier run
            ' exists.
            bOfflineMode = True

            If Not IO.File.Exists(strAgencyFile) Then
                Throw New Exception("Unable to startup application.  Please connect to the internet then restart the application.")
            End If

        End Try

        
        '---------------------------------------------------------------------
        'Agency Data
        '---------------------------------------------------------------------
        If nAgencyKey < 0 Then
            Dim oAgency As New SelectAgency
            Dim oAgencyDS As New DataSet
            Dim abAgencyData() As Byte

            abAgencyData = Normetra.Utils.FileSystem.GetFileData(strAgencyFile)
            oAgencyDS = Normetra.Utils.Compression.DecompressDataSet(abAgencyData)
            oAgency.AgencyData = oAgencyDS
            oAgency.ShowDialog()

            nAgencyKey = oAgency.SelectedAgencyKey
            oAgency.Dispose()

            ' Cancel returns -1 and stops start-up. Any other key is stored in AgencyKey, which
            ' skips this dialog whenever that setting reads back non-negative.
            If nAgencyKey < 0 Then
                Throw New Exception("You must select an Agency. Please restart the application and try again.")
            Else
                ri.ApplicationSettings("AgencyKey") = CStr(nAgencyKey)
            End If
        End If

        
        '---------------------------------------------------------------------
        'Lookup/Users Data
        'ONLINE MODE:  call Web services to retrieve master data files
        'OFFLINE MODE:  throw error to user
        '---------------------------------------------------------------------
        If Not bOfflineMode Then
            ' False downloads only when needed, as with AgencyData above.
            Call DataDownload.UsersData(False)
            Call DataDownload.AgencyLocationsData(False)
        Else
            Throw New IsNotOnlineException
        End If


        'We need to make sure we actually have files to read data from.
        'If the app crashed during a download, we may not have all the needed
        'files available so the we don’t allow the person to get past this
        'point in the code.
        If (Not IO.File.Exists(strAgencyFile)) Or (Not IO.File.Exists(strAgencyLocFile)) Or (Not IO.File.Exists(strUserFile)) Then
            Throw New Exception("Unable to startup application.  Please connect to the internet then restart the application.")
        End If

    End Sub
#End Region

End Class
