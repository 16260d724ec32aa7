' Pulls reference data from the web service proxy and stores each result as a file under the
' application path, named by a key in the current user's application settings. Each download
' method calls one or more proxy methods. When the proxy returns Nothing, the method keeps the
' existing file; otherwise it overwrites the file. MatrixData and FundProgramsData also combine
' tables and save a derived file. DownloadAll fills a shared item list through SetupList, switches
' three items off, and then calls Download until it succeeds or the user declines a retry. Every
' step appends a progress line to a log file, which DownloadAll deletes at the start of each run.
Imports System.Windows.Forms
Imports Normetra
Imports DrateRex.BL.Security
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.RIAASplash
Public Class DataDownload
    ''' <summary>
    ''' Captured once from the thread's current principal when the class is first used, and the cast
    ''' fails unless that identity is an RIAAIdentity. VendorsData and AgencyCountiesData read the
    ''' principal again before they use it. All other methods rely on this shared value, including
    ''' its acting agency key and application settings.
    ''' </summary>
    Private Shared oUser As RIAAIdentity = CType(System.Threading.Thread.CurrentPrincipal.Identity, RIAAIdentity)
    ''' <summary>
    ''' Every method writes its progress lines to this one file in the application folder through
    ''' LogAction. DownloadAll deletes the file at the start of a run, so the file normally holds
    ''' only the latest run.
    ''' </summary>
    Private Shared sLogfilePath As String = Utils.FileSystem.ApplicationPath & "DataTempLog.txt"


    ''' <summary>
    ''' Identifies each download item, and the Select Case in Download maps each value to one
    ''' download method. The order of values here does not set the download order. SetupList sets
    ''' that order.
    ''' </summary>
    Private Enum DownloadDescriptions
        Agency
        AgencyCounties
        AgencyLocations
        AgencyClaimsData
        Codes
        Counties
        Users
        Vendors
        Matrix
        FuelMatrix
        FundPrograms
        Poverty
        SecurityRoles
        AgencyActions
        FundClaimsData
        RestrictedSSN
        BlankAppDataSet
        ZipCodes
        Messages
        TaxRate
        ProgramYears
        AgencyVendorSponsoredPrograms
        CalculationMethods
    End Enum
    ''' <summary>
    ''' One entry in the download list. ToPull starts as True. Download sets it to False after the
    ''' item's step finishes without an exception and back to True when the step throws, so a later
    ''' Download call repeats only the items that failed.
    ''' </summary>
    Private Class DownloadListItem
        Public Description As DownloadDescriptions
        Public ToPull As Boolean = True
    End Class
    ''' <summary>
    ''' Filled by SetupList and shared by DownloadAll and Download, so SetupList must run before
    ''' Download walks it. Each SetupList call replaces the list, which also resets every ToPull
    ''' flag.
    ''' </summary>
    Private Shared _oDownloadList As ArrayList
    ''' <summary>
    ''' Nothing in this class assigns it after initialization, so each call Download makes passes
    ''' True as ForceDownload. A caller that invokes a download method directly gets False from the
    ''' optional default unless it passes a value.
    ''' </summary>
    Private Shared _ForceDownload As Boolean = True

    Public Shared RIAAConfigDataTbl As DataTable
    ''' <summary>
    ''' Fetches the compressed license data and decompresses it into a DataTable. It keeps the table
    ''' in the shared RIAAConfigDataTbl for later readers and returns that same table. Nothing is
    ''' written to disk.
    ''' </summary>
    Public Shared Function RIAAConfigData() As DataTable
        Dim bData As Byte()
        bData = RIAAWServiceProxy.GetRIAALicenseData()
        RIAAConfigDataTbl = Utils.Compression.DecompressDataTable(bData, "")
        Return RIAAConfigDataTbl
    End Function


    ''' <summary>
    ''' Requests agencies with -1 as the first argument and writes the returned bytes, still
    ''' compressed, to the file named by the AgenciesData setting. If the proxy returns Nothing, the
    ''' previous file stays. DownloadAll switches this item off, so a DownloadAll run never calls
    ''' it.
    ''' </summary>
    Public Shared Sub AgencyData(Optional ByVal ForceDownload As Boolean = False)
        Dim bData As Byte()
        Dim fName As String = Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("AgenciesData")

        LogAction(sLogfilePath, "Agency File Path")
        bData = RIAAWServiceProxy.getAgency(-1, ForceDownload)
        LogAction(sLogfilePath, "Agency End Web Service")
        If Not (bData Is Nothing) Then
            LogAction(sLogfilePath, "Agency Write File")
            Utils.FileSystem.SaveFileData(bData, fName)
        End If
    End Sub


    ''' <summary>
    ''' Follows the same fetch-and-save flow as AgencyData, but first picks the agency whose
    ''' locations are requested. The two -1 arguments are passed as given.
    ''' </summary>
    Public Shared Sub AgencyLocationsData(Optional ByVal ForceDownload As Boolean = False)
        Dim bData As Byte()
        Dim agencykey As Integer
        Dim fName As String = Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("AgencyLocationsData")
        LogAction(sLogfilePath, "Agency Locations File Path")
        ' A logged-on user's acting agency key is used. Before logon, the key comes from the
        ' AgencyKey setting, and CInt throws if that value is not numeric. UsersData, Messages and
        ' AgencyVendorSponsoredProgramsData choose the agency the same way.
        If oUser.IsLoggedOn Then
            agencykey = oUser.ActAsAgencyKey
        Else
            agencykey = CInt(oUser.ApplicationSettings("AgencyKey"))
        End If
        bData = RIAAWServiceProxy.getAgencyLocations(agencykey, -1, -1, ForceDownload)
        LogAction(sLogfilePath, "Agency Locations End Web Service")
        If Not (bData Is Nothing) Then
            LogAction(sLogfilePath, "Agency Locations Write File")
            Utils.FileSystem.SaveFileData(bData, fName)
        End If
    End Sub
    ''' <summary>
    ''' Unlike the other downloads, this method takes no ForceDownload flag and calls through the
    ''' proxy's oSupp member. Download therefore runs it with the same arguments whatever
    ''' _ForceDownload holds.
    ''' </summary>
    Public Shared Sub AgencyVendorSponsoredProgramsData()
        Dim bData As Byte()
        Dim agencykey As Integer
        Dim fName As String = Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("AgencyVendorSponsoredProgramsData")
        LogAction(sLogfilePath, "Agency Vendor Sponsored Programs File Path")
        If oUser.IsLoggedOn Then
            agencykey = oUser.ActAsAgencyKey
        Else
            agencykey = CInt(oUser.ApplicationSettings("AgencyKey"))
        End If
        bData = RIAAWServiceProxy.oSupp.getAgencyEAPVendorSponsoredPrograms(agencykey)

        LogAction(sLogfilePath, "Agency Vendor Sponsored Programs End Web Service")
        If Not (bData Is Nothing) Then
            LogAction(sLogfilePath, "Agency Vendor Sponsored Programs Write File")
            Utils.FileSystem.SaveFileData(bData, fName)
        End If
    End Sub
    ''' <summary>
    ''' Saves the user list for the chosen agency to the UsersData file. DownloadAll switches this
    ''' item off, so only direct callers or a list built without that step reach it.
    ''' </summary>
    Public Shared Sub UsersData(Optional ByVal ForceDownload As Boolean = False)
        Dim bData As Byte()
        Dim agencykey As Integer
        Dim fName As String = Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("UsersData")
        LogAction(sLogfilePath, "Users File Path")
        If oUser.IsLoggedOn Then
            agencykey = oUser.ActAsAgencyKey
        Else
            agencykey = CInt(oUser.ApplicationSettings("AgencyKey"))
        End If
        bData = RIAAWServiceProxy.getUser(agencykey, -1, ForceDownload)
        LogAction(sLogfilePath, "Users End Web Service")
        If Not (bData Is Nothing) Then
            LogAction(sLogfilePath, "Users write file")
            Utils.FileSystem.SaveFileData(bData, fName)
        End If
    End Sub
    ''' <summary>
    ''' Downloads vendors for the acting agency. The 0 and empty-string arguments are passed to the
    ''' service unchanged.
    ''' </summary>
    Public Shared Sub VendorsData(Optional ByVal ForceDownload As Boolean = False)
        Dim bData As Byte()
        Dim agencykey As Integer
        Dim fName As String = Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("VendorsData")
        LogAction(sLogfilePath, "Vendors File Path")
        Try
            ' Reads the identity again from the current principal before taking the acting agency
            ' key, so the call uses the thread's identity at download time rather than the one
            ' captured when the class was first used. A failed cast or any other error goes back
            ' to the caller; inside Download, that marks the item for retry.
            oUser = CType(System.Threading.Thread.CurrentPrincipal.Identity, RIAAIdentity)
            agencykey = oUser.ActAsAgencyKey
        Catch ex As Exception
            Throw ex
        End Try

        ' There is no fallback to the AgencyKey setting here, unlike UsersData, so the acting
        ' agency key is always sent, whether or not the user is logged on.
        bData = RIAAWServiceProxy.getVendor(agencykey, 0, "", ForceDownload)
        LogAction(sLogfilePath, "Vendors End Web Service")
        If Not (bData Is Nothing) Then
            LogAction(sLogfilePath, "Vendors Write File")
            Utils.FileSystem.SaveFileData(bData, fName)
        End If
    End Sub
    ''' <summary>
    ''' Codes need no agency or region. The whole code set is requested and saved to the CodesData
    ''' file when the service sends bytes.
    ''' </summary>
    Public Shared Sub CodesData(Optional ByVal ForceDownload As Boolean = False)
        Dim bData As Byte()
        Dim fName As String = Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("CodesData")
        LogAction(sLogfilePath, "Codes File Path")
        bData = RIAAWServiceProxy.getCodes(ForceDownload)
        LogAction(sLogfilePath, "Codes End Web Service")
        If Not (bData Is Nothing) Then
            LogAction(sLogfilePath, "Codes Write File")
            Utils.FileSystem.SaveFileData(bData, fName)
        End If
    End Sub

    ''' <summary>
    ''' A value of -1, which is the default and what Download passes, selects the user's acting
    ''' agency. Any other value is sent to the service as given, so a caller can fetch claim types
    ''' for another agency into the same file.
    ''' </summary>
    Public Shared Sub AgencyClaimsData(Optional ByVal nAgencyKey As Integer = -1, Optional ByVal ForceDownload As Boolean = False)
        Dim bData As Byte()
        Dim fName As String = Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("agencyclaimsdata")
        LogAction(sLogfilePath, "Agnecy Claim Types File Path")
        If nAgencyKey = -1 Then
            nAgencyKey = oUser.ActAsAgencyKey
        End If
        bData = RIAAWServiceProxy.getAgencyClaimTypes(nAgencyKey, 0, 0, False, False, ForceDownload)
        LogAction(sLogfilePath, "Agnecy Claim Types End Web Service")
        If Not (bData Is Nothing) Then
            LogAction(sLogfilePath, "Agnecy Claim Types Write File")
            Utils.FileSystem.SaveFileData(bData, fName)
        End If
    End Sub

    ''' <summary>
    ''' Works like AgencyClaimsData but uses a different proxy call and file setting. The fourth
    ''' argument to the proxy is True here and False there, and the other arguments are the same.
    ''' </summary>
    Public Shared Sub FundClaimsData(Optional ByVal nAgencyKey As Integer = -1, Optional ByVal ForceDownload As Boolean = False)
        Dim bData As Byte()
        Dim fName As String = Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("fundclaimsdata")
        LogAction(sLogfilePath, "Fund Claim Types File Path")
        If nAgencyKey = -1 Then
            nAgencyKey = oUser.ActAsAgencyKey
        End If
        bData = RIAAWServiceProxy.getFundClaimTypes(nAgencyKey, 0, 0, True, False, ForceDownload)
        LogAction(sLogfilePath, "Fund Claim Types end web service")
        If Not (bData Is Nothing) Then
            LogAction(sLogfilePath, "fund Claim Types write file")
            Utils.FileSystem.SaveFileData(bData, fName)
        End If

    End Sub
    Public Shared Sub CountiesData(Optional ByVal ForceDownload As Boolean = False)
        Dim bData As Byte()
        Dim fName As String = Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("CountiesData")
        LogAction(sLogfilePath, "counties File Path")
        Dim license As String = ""
        ' The region code sent to the service depends only on the user's license: a license equal
        ' to the compared literal gives "SD", and any other license gives "IN". AgencyCountiesData
        ' makes the same choice, so both county files come from one region.
        license = IIf(oUser.UserLicense.Equals("EvvaRex"), "SD", "IN")
        bData = RIAAWServiceProxy.getCounties(license, ForceDownload)
        LogAction(sLogfilePath, "counties end ws")
        If Not (bData Is Nothing) Then
            LogAction(sLogfilePath, "counties write file")
            Utils.FileSystem.SaveFileData(bData, fName)
        End If
    End Sub
    Public Shared Sub AgencyActionsData(Optional ByVal ForceDownload As Boolean = False)
        Dim bData As Byte()
        Dim fName As String = Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("agencyactions")
        LogAction(sLogfilePath, "agency actions File Path")
        ' Agency actions are requested with fixed arguments, so the result does not depend on the
        ' user or agency.
        bData = RIAAWServiceProxy.getAgencyActions(0, False, False, ForceDownload)
        LogAction(sLogfilePath, "agency actions end ws")
        If Not (bData Is Nothing) Then
            LogAction(sLogfilePath, "agency actions write file")
            Utils.FileSystem.SaveFileData(bData, fName)
        End If
    End Sub

    ''' <summary>
    ''' Fetches the counties assigned to the acting agency within the region chosen from the
    ''' license. Like VendorsData, it reads the identity again first.
    ''' </summary>
    Public Shared Sub AgencyCountiesData(Optional ByVal ForceDownload As Boolean = False)
        Dim bData As Byte()
        Dim agencykey As Integer
        Dim fName As String = Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("AgencyCountiesData")
        LogAction(sLogfilePath, "agnecy counties File Path")
        Try
            oUser = CType(System.Threading.Thread.CurrentPrincipal.Identity, RIAAIdentity)
            agencykey = oUser.ActAsAgencyKey
        Catch ex As Exception
            Throw ex
        End Try

        ' The region string is computed inline with the same license test as CountiesData. If that
        ' test is changed, both places must change together to keep the two files aligned.
        bData = RIAAWServiceProxy.getAgencyCounties(IIf(oUser.UserLicense.Equals("EvvaRex"), "SD", "IN"), agencykey, ForceDownload)

        LogAction(sLogfilePath, "agnecy counties end ws")
        If Not (bData Is Nothing) Then
            LogAction(sLogfilePath, "agnecy counties write file")
            Utils.FileSystem.SaveFileData(bData, fName)
        End If
    End Sub
    ''' <summary>
    ''' Two service results are merged into one DataSet and saved as a single file with its schema.
    ''' A table the server reports unchanged is taken from the old file.
    ''' </summary>
    Public Shared Sub MatrixData(Optional ByVal ForceDownload As Boolean = False)
        Dim bData, bData1, bData2 As Byte()
        Dim fName As String = Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("MatrixData")
        LogAction(sLogfilePath, "matrix File Path")
        ' Both requests are made before either result is checked, so each result is handled
        ' independently in the lines below.
        bData1 = RIAAWServiceProxy.getMatrix(ForceDownload)

        bData2 = RIAAWServiceProxy.getFamilyDevelopmentMatrix(ForceDownload)
        ' Nothing = unchanged on the server: the old file stays, as in the other downloads. When
        ' only one of the two changed, the other table is taken from the old file.
        If bData1 Is Nothing AndAlso bData2 Is Nothing Then Exit Sub

        Dim ds As DataSet = New DataSet()
        Dim oOld As DataSet = Nothing
        ' The old file is opened only when exactly one side is missing, and it must exist then,
        ' because its tables fill the gap. For example, if bData1 holds new bytes and bData2 is
        ' Nothing, the old DataSet is loaded, the new matrix table is merged in, and then the old
        ' FamilyDevelopmentSupportMatrix table is merged in.
        If bData1 Is Nothing OrElse bData2 Is Nothing Then oOld = Utils.Compression.DecompressDataSet(fName)
        ' The main matrix is always merged first, so it becomes Tables(0) of the saved DataSet.
        ' That position is what this line reads back on a later run when only the family
        ' development matrix changed.
        If bData1 Is Nothing Then ds.Merge(oOld.Tables(0)) Else ds.Merge(Utils.Compression.DecompressDataTable(bData1, ""))
        If bData2 Is Nothing Then ds.Merge(oOld.Tables("FamilyDevelopmentSupportMatrix")) Else ds.Merge(Utils.Compression.DecompressDataTable(bData2, ""))
        ' The whole DataSet is compressed with its schema, so the saved file holds both tables and
        ' can be read back by DecompressDataSet above. Unlike most files here, this one is not the
        ' raw service bytes.
        bData = Utils.Compression.CompressDataSet(ds, XmlWriteMode.WriteSchema)

        LogAction(sLogfilePath, "matrix end wx")
        If Not (bData Is Nothing) Then
            LogAction(sLogfilePath, "matrix write file")
            Utils.FileSystem.SaveFileData(bData, fName)
        End If
    End Sub

    ''' <summary>
    ''' Single fuel matrix table, saved exactly as the service returns it. A Nothing result leaves
    ''' the previous file in place.
    ''' </summary>
    Public Shared Sub FuelMatrixData(Optional ByVal ForceDownload As Boolean = False)
        Dim bData As Byte()
        Dim fName As String = Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("FuelMatrixData")
        LogAction(sLogfilePath, "fuel matrix File Path")
        bData = RIAAWServiceProxy.getFuelMatrix(ForceDownload)
        LogAction(sLogfilePath, "fuel matrix end wx")
        If Not (bData Is Nothing) Then
            LogAction(sLogfilePath, "matrix write file")
            Utils.FileSystem.SaveFileData(bData, fName)
        End If
    End Sub

    ''' <summary>
    ''' Saves fund programs, agency fund programs, fiscal records and county budgets to their own
    ''' files. It then rebuilds a combined table, stored at the AFPFiscalData path plus ".all", by
    ''' joining agency fund programs to fiscal rows on EAPAFPKey.
    ''' </summary>
    Public Shared Sub FundProgramsData(Optional ByVal ForceDownload As Boolean = False)
        Dim bData As Byte()
        Dim fName As String = ""
        ' Set when the fund program, agency fund program or fiscal download brought new bytes. The
        ' county budget download below does not set it, so a change only in county budgets does
        ' not rebuild the combined file.
        Dim bNewData As Boolean = False
        Dim fLastData As String = Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("AFPFiscalData") & ".all"
        fName = Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("FundProgramData")
        LogAction(sLogfilePath, "fund programs File Path")
        bData = RIAAWServiceProxy.getFundPrograms(0, False, False, ForceDownload)
        LogAction(sLogfilePath, "fund programs end ws")
        If Not (bData Is Nothing) Then
            bNewData = True
            LogAction(sLogfilePath, "fund programs write file")
            Utils.FileSystem.SaveFileData(bData, fName)
        End If
        fName = Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("AgencyFundProgramData")
        LogAction(sLogfilePath, "agency fund prog File Path")
        ' The two fixed dates are passed as the proxy's date arguments. Every call uses the same
        ' values, so the request does not depend on today's date.
        bData = RIAAWServiceProxy.getAgencyFundPrograms(0, 0, 0, False, False, New Date(1900, 1, 1), New Date(2079, 6, 6), ForceDownload)

        Dim dtAgencyFundProgram As DataTable
        LogAction(sLogfilePath, "agency fund prog end wx")
        ' When the proxy returns Nothing, the table is read from the file saved on an earlier run,
        ' so the join below always has both inputs. That file must already exist; otherwise the
        ' read fails and Download marks the item for retry.
        If Not (bData Is Nothing) Then
            bNewData = True
            LogAction(sLogfilePath, "agency fund prog write file")
            Utils.FileSystem.SaveFileData(bData, fName)
            dtAgencyFundProgram = Utils.Compression.DecompressDataTable(bData, "")
        Else
            dtAgencyFundProgram = Utils.Compression.DecompressDataTable(Utils.FileSystem.GetFileData(fName), "")
        End If

        fName = Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("AFPFiscalData")
        LogAction(sLogfilePath, "afp fiscal File Path")
        bData = RIAAWServiceProxy.getAFPFiscal(0, 0, 0, False, New Date(1900, 1, 1), New Date(2079, 6, 6), ForceDownload)
        LogAction(sLogfilePath, "afp fiscal end ws")

        Dim dtAFPFiscal As DataTable
        ' Same pattern as the agency fund programs: new bytes are saved and used, and otherwise
        ' the previously saved fiscal file supplies the table for the join.
        If Not (bData Is Nothing) Then
            bNewData = True
            LogAction(sLogfilePath, "afp fiscal write file")
            Utils.FileSystem.SaveFileData(bData, fName)
            dtAFPFiscal = Utils.Compression.DecompressDataTable(bData, "")
        Else
            dtAFPFiscal = Utils.Compression.DecompressDataTable(Utils.FileSystem.GetFileData(fName), "")
        End If

        '=====================================
        'the new file that will be for the complete list of fund programs, agency fund programs, fiscal and
        'afp fisal county budget data.  This will only happen to the extent that the other entities have
        'been successfully downloaded. 
        '=====================================
        fName = Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("FiscalCountyBudgetData")
        LogAction(sLogfilePath, "afp FiscalCountyBudget File Path")
        ' County budget data is only saved to its own file. It plays no part in the join or in
        ' deciding whether the combined file is rebuilt.
        bData = RIAAWServiceProxy.getFiscalCountyBudget(0, 0, 0, 0, False, ForceDownload)
        LogAction(sLogfilePath, "afp FiscalCountyBudget end ws")

        If Not (bData Is Nothing) Then
            LogAction(sLogfilePath, "afp FiscalCountyBudget write file")
            Utils.FileSystem.SaveFileData(bData, fName)
        End If


        ' The combined file is rebuilt when any of the first three downloads brought new data, or
        ' when the file is missing. For example, if all three return Nothing and the .all file
        ' exists, the method returns here. If the .all file was deleted, it is rebuilt from the
        ' saved files.
        If Not bNewData AndAlso IO.File.Exists(fLastData) Then
            Return
        End If

        'will have to do a sort of join on the various tables here
        Dim dtFP As DataTable = New DataTable()
        ' The combined table takes every AFP column first, then each Fiscal column whose name is
        ' not already present, keeping the original data types. Only names and types are copied,
        ' not keys, defaults or constraints.
        For Each dc As DataColumn In dtAgencyFundProgram.Columns
            dtFP.Columns.Add(dc.ColumnName, dc.DataType)
        Next

        For Each dc As DataColumn In dtAFPFiscal.Columns
            If Not dtFP.Columns.Contains(dc.ColumnName) Then
                dtFP.Columns.Add(dc.ColumnName, dc.DataType)
            End If
        Next

        'using a dataset here due to the fact that it is easier to manipulate the data
        'for the join up.  Can't use a Join on multiple datatables that are bound by two
        'key fields
        dtAgencyFundProgram.TableName = "AFP"
        ' These names are how the relation and both loops below find the two tables inside the
        ' DataSet.
        dtAFPFiscal.TableName = "Fiscal"
        Dim dsFundProgram As DataSet = New DataSet()
        dsFundProgram.Tables.Add(dtAgencyFundProgram.Copy)
        dsFundProgram.Tables.Add(dtAFPFiscal.Copy)
        ' Passing False for createConstraints adds no unique constraint on the AFP key and no
        ' foreign key on the fiscal side. Repeated EAPAFPKey values in AFP, or fiscal rows with no
        ' AFP parent, therefore do not throw here.
        dsFundProgram.Relations.Add("AFPKey", dsFundProgram.Tables("AFP").Columns("EAPAFPKey"), dsFundProgram.Tables("Fiscal").Columns("EAPAFPKey"), False)
        Dim drAFP, drFiscal, drCombined As DataRow
        ' Works as an inner join: each AFP row yields one combined row for every fiscal child row,
        ' and an AFP row without children yields none. For example, an AFP row with EAPAFPKey 7
        ' and two fiscal rows keyed 7 gives two combined rows, and fiscal rows whose key matches
        ' no AFP row are left out.
        For Each drAFP In dsFundProgram.Tables("AFP").Rows
            Dim drChildren() As DataRow = drAFP.GetChildRows("AFPKey")
            For nCurrRow As Integer = 0 To drChildren.Length - 1
                drFiscal = drChildren(nCurrRow)
                drCombined = dtFP.NewRow
                ' AFP values are copied first, then Fiscal values, so a column present in both
                ' ends up with the Fiscal value.
                For Each dc As DataColumn In dsFundProgram.Tables("AFP").Columns
                    drCombined(dc.ColumnName) = drAFP(dc.ColumnName)
                Next

                For Each dc As DataColumn In dsFundProgram.Tables("Fiscal").Columns
                    drCombined(dc.ColumnName) = drFiscal(dc.ColumnName)
                Next

                dtFP.Rows.Add(drCombined)
            Next
        Next

        ' Setting the three-column key checks the rows already in dtFP. It throws if two combined
        ' rows share EAPFPKey, ProgramYear and EAPVendorKey, and the exception reaches Download,
        ' which marks the item for retry and leaves any existing .all file untouched.
        Dim pk(2) As DataColumn
        pk(0) = dtFP.Columns("EAPFPKey")
        pk(1) = dtFP.Columns("ProgramYear")
        pk(2) = dtFP.Columns("EAPVendorKey")
        dtFP.PrimaryKey = pk

        ' Compressed as a single DataTable and written to the .all path built at the start of the
        ' method. The file is replaced only when compression produced bytes.
        bData = Utils.Compression.CompressDataTable(dtFP)
        fName = fLastData
        If Not (bData Is Nothing) Then
            LogAction(sLogfilePath, "entire fund prog ds write file")
            Utils.FileSystem.SaveFileData(bData, fName)
        End If

    End Sub
    ''' <summary>
    ''' Poverty data is requested with 0 and a fixed date as arguments, and the bytes are written
    ''' unchanged.
    ''' </summary>
    Public Shared Sub PovertyData(Optional ByVal ForceDownload As Boolean = False)
        Dim bData As Byte()
        Dim fName As String = ""
        fName = Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("PovertyData")
        LogAction(sLogfilePath, "poverty File Path")
        bData = RIAAWServiceProxy.getPoverty(0, New Date(1900, 1, 1), ForceDownload)
        LogAction(sLogfilePath, "poverty end ws")
        If Not (bData Is Nothing) Then
            LogAction(sLogfilePath, "poverty write file")
            Utils.FileSystem.SaveFileData(bData, fName)
        End If
    End Sub
    ''' <summary>
    ''' The only download that reshapes its data before saving: it makes sure the saved table is
    ''' keyed by SSN.
    ''' </summary>
    Public Shared Sub RestrictedSSN(Optional ByVal ForceDownload As Boolean = False)
        Dim bData As Byte()
        Dim fName As String = ""
        fName = Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("RestrictedSSN")
        LogAction(sLogfilePath, "Restricted SSN File Path")
        bData = RIAAWServiceProxy.getRestrictedSSN(ForceDownload)
        LogAction(sLogfilePath, "Restricted SSN end ws")
        If Not (bData Is Nothing) Then
            LogAction(sLogfilePath, "Restricted SSN write file")

            'make sure this is a datatable in case the service caches a dataset result set (which would cause problems down the line)
            Dim dt As DataTable = Utils.Compression.DecompressDataTable(bData, "")
            ' When the table arrives without a primary key, SSN becomes the key and the table is
            ' recompressed, so readers of the file get a keyed table. If a key is already present,
            ' the original bytes are saved unchanged. Setting the key throws on duplicate or null
            ' SSN values, which leaves the previous file in place.
            If dt.PrimaryKey Is Nothing OrElse dt.PrimaryKey.Length = 0 Then
                Dim pk(0) As DataColumn
                pk(0) = dt.Columns("SSN")
                dt.PrimaryKey = pk
                bData = Utils.Compression.CompressDataTable(dt)
            End If

            Utils.FileSystem.SaveFileData(bData, fName)
        End If
    End Sub

    ''' <summary>
    ''' The role list is requested without agency or user arguments and written to the SecurityRoles
    ''' file.
    ''' </summary>
    Public Shared Sub SecurityRoles(Optional ByVal ForceDownload As Boolean = False)
        Dim bData As Byte()
        Dim fName As String = ""
        fName = Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("SecurityRoles")
        LogAction(sLogfilePath, "security File Path")
        bData = RIAAWServiceProxy.getSecurityRoles(ForceDownload)
        LogAction(sLogfilePath, "security end ws")
        If Not (bData Is Nothing) Then
            LogAction(sLogfilePath, "security write file")
            Utils.FileSystem.SaveFileData(bData, fName)
        End If
    End Sub

    ''' <summary>
    ''' Has no ForceDownload parameter, and the proxy member is called without arguments, so the
    ''' schema file is rewritten each time the service returns bytes.
    ''' </summary>
    Public Shared Sub BlankApplicationDataSet()
        Dim bData As Byte()
        Dim fName As String = ""
        fName = Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("ApplicationSchema")
        LogAction(sLogfilePath, "ApplicationSchema File Path")
        bData = RIAAWServiceProxy.GetBlankApplicationDataSet
        LogAction(sLogfilePath, "ApplicationSchema end ws")
        If Not (bData Is Nothing) Then
            LogAction(sLogfilePath, "ApplicationSchema write file")
            Utils.FileSystem.SaveFileData(bData, fName)
        End If
    End Sub


    ''' <summary>
    ''' Same fetch-and-save flow as the other lookup tables; a Nothing result keeps the existing
    ''' ZipCodes file.
    ''' </summary>
    Public Shared Sub ZipCodes(Optional ByVal ForceDownload As Boolean = False)
        Dim bData As Byte()
        Dim fName As String = ""
        fName = Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("ZipCodes")
        LogAction(sLogfilePath, "Zipcode File Path")
        bData = RIAAWServiceProxy.getZipCodes(ForceDownload)
        LogAction(sLogfilePath, "zipcodes end ws")
        If Not (bData Is Nothing) Then
            LogAction(sLogfilePath, "zipcodes write file")
            Utils.FileSystem.SaveFileData(bData, fName)
        End If
    End Sub
    ''' <summary>
    ''' Writes to the file named by the TaxRates setting, while the list item for this step is
    ''' called TaxRate.
    ''' </summary>
    Public Shared Sub TaxRates(Optional ByVal ForceDownload As Boolean = False)
        Dim bData As Byte()
        Dim fName As String = ""
        fName = Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("TaxRates")
        LogAction(sLogfilePath, "TaxRate File Path")
        bData = RIAAWServiceProxy.getTaxRates(ForceDownload)
        LogAction(sLogfilePath, "TaxRate end ws")
        If Not (bData Is Nothing) Then
            LogAction(sLogfilePath, "TaxRate write file")
            Utils.FileSystem.SaveFileData(bData, fName)
        End If
    End Sub
    ''' <summary>
    ''' Program years are fetched as one table and saved unchanged when new bytes arrive.
    ''' </summary>
    Public Shared Sub ProgramYears(Optional ByVal ForceDownload As Boolean = False)
        Dim bData As Byte()
        Dim fName As String = ""
        fName = Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("ProgramYears")
        LogAction(sLogfilePath, "ProgramYears File Path")
        bData = RIAAWServiceProxy.getProgramYears(ForceDownload)
        LogAction(sLogfilePath, "ProgramYears end ws")
        If Not (bData Is Nothing) Then
            LogAction(sLogfilePath, "ProgramYears write file")
            Utils.FileSystem.SaveFileData(bData, fName)
        End If
    End Sub
    ''' <summary>
    ''' Returns the service's table directly, with no local file and no logging. It has no entry in
    ''' the download list, so Download never calls it.
    ''' </summary>
    Public Shared Function MasterFundingProgram() As DataTable
        Return RIAAWServiceProxy.GetMasterFundingPrograms()
    End Function

    ''' <summary>
    ''' The agency is picked before the file path is read, in the same way as UsersData: the acting
    ''' agency when logged on, otherwise the AgencyKey setting.
    ''' </summary>
    Public Shared Sub Messages(Optional ByVal ForceDownload As Boolean = False)
        Dim bData As Byte()
        Dim agencykey As Integer
        If oUser.IsLoggedOn Then
            agencykey = oUser.ActAsAgencyKey
        Else
            agencykey = CInt(oUser.ApplicationSettings("AgencyKey"))
        End If
        Dim fName As String = Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("messages")
        LogAction(sLogfilePath, "messages File Path")
        bData = RIAAWServiceProxy.getMessages(agencykey, ForceDownload)
        LogAction(sLogfilePath, "messages end ws")
        If Not (bData Is Nothing) Then
            LogAction(sLogfilePath, "messages write file")
            Utils.FileSystem.SaveFileData(bData, fName)
        End If
    End Sub

    ''' <summary>
    ''' Last item in the list, so it runs after every other download on each pass.
    ''' </summary>
    Public Shared Sub CalculationMethods(Optional ByVal ForceDownload As Boolean = False)
        Dim bData As Byte()
        Dim fName As String = ""
        fName = Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("CalculationMethods")
        LogAction(sLogfilePath, "CalculationMethods File Path")
        bData = RIAAWServiceProxy.getCalculationMethods(ForceDownload)
        LogAction(sLogfilePath, "CalculationMethods end ws")
        If Not (bData Is Nothing) Then
            LogAction(sLogfilePath, "CalculationMethods write file")
            Utils.FileSystem.SaveFileData(bData, fName)
        End If
    End Sub


    ''' <summary>
    ''' Returns at once, without touching the log or showing anything, when Ping reports that the
    ''' client is offline.
    ''' </summary>
    Public Shared Sub DownloadAll(Optional ByVal bExcludeInitFiles As Boolean = False)
        Dim keepLooping As Boolean = True
        If Not Ping.IsOnline Then
            Return
        End If

        ' The old log is removed so that this run starts a fresh one. The first LogAction call
        ' creates the file again.
        If IO.File.Exists(sLogfilePath) Then
            IO.File.Delete(sLogfilePath)
        End If
        LogAction(sLogfilePath, "Setup List")
        SetupList()

        ' Agency, AgencyLocations and Users stay in the list but are switched off. Download skips
        ' their calls but still counts them on the progress bar. Because their flags remain False,
        ' retries skip them too.
        For Each oItem As DownloadListItem In _oDownloadList
            If oItem.Description = DownloadDescriptions.Agency Then
                oItem.ToPull = False
            End If

            If oItem.Description = DownloadDescriptions.AgencyLocations Then
                oItem.ToPull = False
            End If

            If oItem.Description = DownloadDescriptions.Users Then
                oItem.ToPull = False
            End If
        Next
        LogAction(sLogfilePath, "Remove Agency, locations & users")


        ' Each pass calls Download again over the same list. Items that succeeded were cleared, so
        ' only failed ones run again. The loop ends on success or when the user answers No, and
        ' each Yes starts another pass with no limit on the number of tries.
        While keepLooping

            Dim retryDialog As DialogResult
            If Not Download() Then
                retryDialog = MessageBox.Show("Problems occurred during data download.  Would you like to try again.", "RIAA", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
                If retryDialog = DialogResult.No Then
                    keepLooping = False
                End If
            Else
                keepLooping = False
            End If
        End While

    End Sub
    ''' <summary>
    ''' Replaces the shared list with new items, each with ToPull set to True. The order of the Add
    ''' calls is the order Download processes items. A new DownloadDescriptions value is fetched
    ''' only if it is added here and given a Case in Download.
    ''' </summary>
    Private Shared Sub SetupList()
        _oDownloadList = New ArrayList
        Dim oItem As DownloadListItem

        oItem = New DownloadListItem
        oItem.Description = DownloadDescriptions.Agency
        _oDownloadList.Add(oItem)
        oItem = Nothing


        oItem = New DownloadListItem
        oItem.Description = DownloadDescriptions.AgencyLocations
        _oDownloadList.Add(oItem)
        oItem = Nothing


        oItem = New DownloadListItem
        oItem.Description = DownloadDescriptions.Users
        _oDownloadList.Add(oItem)
        oItem = Nothing

        oItem = New DownloadListItem
        oItem.Description = DownloadDescriptions.Vendors
        _oDownloadList.Add(oItem)
        oItem = Nothing


        oItem = New DownloadListItem
        oItem.Description = DownloadDescriptions.Codes
        _oDownloadList.Add(oItem)
        oItem = Nothing

        oItem = New DownloadListItem
        oItem.Description = DownloadDescriptions.Counties
        _oDownloadList.Add(oItem)
        oItem = Nothing


        oItem = New DownloadListItem
        oItem.Description = DownloadDescriptions.AgencyCounties
        _oDownloadList.Add(oItem)
        oItem = Nothing

        oItem = New DownloadListItem
        oItem.Description = DownloadDescriptions.Matrix
        _oDownloadList.Add(oItem)
        oItem = Nothing


        oItem = New DownloadListItem
        oItem.Description = DownloadDescriptions.FuelMatrix
        _oDownloadList.Add(oItem)
        oItem = Nothing


        oItem = New DownloadListItem
        oItem.Description = DownloadDescriptions.FundPrograms
        _oDownloadList.Add(oItem)
        oItem = Nothing


        oItem = New DownloadListItem
        oItem.Description = DownloadDescriptions.Poverty
        _oDownloadList.Add(oItem)
        oItem = Nothing


        oItem = New DownloadListItem
        oItem.Description = DownloadDescriptions.SecurityRoles
        _oDownloadList.Add(oItem)
        oItem = Nothing


        oItem = New DownloadListItem
        oItem.Description = DownloadDescriptions.AgencyActions
        _oDownloadList.Add(oItem)
        oItem = Nothing

        oItem = New DownloadListItem
        oItem.Description = DownloadDescriptions.AgencyClaimsData
        _oDownloadList.Add(oItem)
        oItem = Nothing

        oItem = New DownloadListItem
        oItem.Description = DownloadDescriptions.FundClaimsData
        _oDownloadList.Add(oItem)
        oItem = Nothing

        oItem = New DownloadListItem
        oItem.Description = DownloadDescriptions.RestrictedSSN
        _oDownloadList.Add(oItem)
        oItem = Nothing

        oItem = New DownloadListItem
        oItem.Description = DownloadDescriptions.BlankAppDataSet
        _oDownloadList.Add(oItem)
        oItem = Nothing


        oItem = New DownloadListItem
        oItem.Description = DownloadDescriptions.ZipCodes
        _oDownloadList.Add(oItem)
        oItem = Nothing

        oItem = New DownloadListItem
        oItem.Description = DownloadDescriptions.Messages
        _oDownloadList.Add(oItem)
        oItem = Nothing

        oItem = New DownloadListItem
        oItem.Description = DownloadDescriptions.TaxRate
        _oDownloadList.Add(oItem)
        oItem = Nothing

        oItem = New DownloadListItem
        oItem.Description = DownloadDescriptions.ProgramYears
        _oDownloadList.Add(oItem)
        oItem = Nothing

        oItem = New DownloadListItem
        oItem.Description = DownloadDescriptions.AgencyVendorSponsoredPrograms
        _oDownloadList.Add(oItem)
        oItem = Nothing

        oItem = New DownloadListItem
        oItem.Description = DownloadDescriptions.CalculationMethods
        _oDownloadList.Add(oItem)
        oItem = Nothing

    End Sub

    ''' <summary>
    ''' Walks the list once in order, running each flagged item's method, and returns True only if
    ''' no item threw a general exception.
    ''' </summary>
    Private Shared Function Download() As Boolean

        Dim downloadFailed As Boolean = False
        Dim objRIAASplashStatusBar As DrateRex.BL.RIAASplash.StatusBar = New DrateRex.BL.RIAASplash.StatusBar
        ' The bar's maximum is the full list count, including switched-off items, because every
        ' item advances it once below. For example, the 23 items from SetupList give a maximum of
        ' 23, even though three of them are skipped.
        objRIAASplashStatusBar.StatusMaxValue = _oDownloadList.Count
        objRIAASplashStatusBar.StatusDescription = "Downloading Updated Data"
        objRIAASplashStatusBar.Show()
        LogAction(sLogfilePath, "Show Status Bar")
        ' Each item is handled inside its own Try, so one failing download does not stop later
        ' items, apart from the offline case below.
        For Each oItem As DownloadListItem In _oDownloadList
            Try
                Select Case oItem.Description
                    Case DownloadDescriptions.Agency
                        ' Items whose flag is False fall through without a call, and this same
                        ' pattern repeats in every Case below.
                        If oItem.ToPull Then

                            LogAction(sLogfilePath, "Download Agencies")
                            AgencyData(_ForceDownload)
                        End If
                    Case DownloadDescriptions.AgencyCounties
                        If oItem.ToPull Then

                            LogAction(sLogfilePath, "Download Agency Counties")
                            AgencyCountiesData(_ForceDownload)
                        End If
                    Case DownloadDescriptions.AgencyLocations
                        If oItem.ToPull Then

                            LogAction(sLogfilePath, "Download Agency Locations")
                            AgencyLocationsData(_ForceDownload)
                        End If
                    Case DownloadDescriptions.Codes
                        If oItem.ToPull Then

                            LogAction(sLogfilePath, "Download Codes")
                            CodesData(_ForceDownload)
                        End If
                    Case DownloadDescriptions.Counties
                        If oItem.ToPull Then

                            LogAction(sLogfilePath, "Download Counties")
                            CountiesData(_ForceDownload)
                        End If
                    Case DownloadDescriptions.Users
                        If oItem.ToPull Then

                            LogAction(sLogfilePath, "Download Users")
                            UsersData(_ForceDownload)
                        End If
                    Case DownloadDescriptions.Vendors
                        If oItem.ToPull Then

                            LogAction(sLogfilePath, "Download Vendors")
                            VendorsData(_ForceDownload)
                        End If
                    Case DownloadDescriptions.Matrix
                        If oItem.ToPull Then

                            LogAction(sLogfilePath, "Download Matrix")
                            MatrixData(_ForceDownload)
                        End If
                    Case DownloadDescriptions.FuelMatrix
                        If oItem.ToPull Then

                            LogAction(sLogfilePath, "Download Fuel Matrix")
                            FuelMatrixData(_ForceDownload)
                        End If

                    Case DownloadDescriptions.FundPrograms
                        If oItem.ToPull Then

                            LogAction(sLogfilePath, "Download Fund Programs")
                            FundProgramsData(_ForceDownload)
                        End If
                    Case DownloadDescriptions.Poverty
                        If oItem.ToPull Then

                            LogAction(sLogfilePath, "Download Poverty")
                            PovertyData(_ForceDownload)
                        End If
                    Case DownloadDescriptions.SecurityRoles
                        If oItem.ToPull Then

                            LogAction(sLogfilePath, "Download Security Roles")
                            SecurityRoles(_ForceDownload)
                        End If
                    Case DownloadDescriptions.AgencyActions
                        If oItem.ToPull Then

                            LogAction(sLogfilePath, "Download Agency Actions")
                            AgencyActionsData(_ForceDownload)
                        End If
                    Case DownloadDescriptions.AgencyClaimsData
                        If oItem.ToPull Then

                            LogAction(sLogfilePath, "Download Agency Claim Types")
                            ' The agency key argument is left out, so the -1 default selects the
                            ' acting agency. FundClaimsData below is called the same way.
                            AgencyClaimsData(, _ForceDownload)
                        End If
                    Case DownloadDescriptions.FundClaimsData
                        If oItem.ToPull Then

                            LogAction(sLogfilePath, "Download Fund Claim Types")
                            FundClaimsData(, _ForceDownload)
                        End If
                    Case DownloadDescriptions.RestrictedSSN
                        If oItem.ToPull Then

                            LogAction(sLogfilePath, "Download Restricted SSN")
                            RestrictedSSN(_ForceDownload)
                        End If
                    Case DownloadDescriptions.BlankAppDataSet
                        If oItem.ToPull Then

                            LogAction(sLogfilePath, "Download Blank Application Dataset")
                            BlankApplicationDataSet()
                        End If

                    Case DownloadDescriptions.ZipCodes
                        If oItem.ToPull Then

                            LogAction(sLogfilePath, "Download Zipcode Datatable")
                            ZipCodes(_ForceDownload)
                        End If

                    Case DownloadDescriptions.Messages
                        If oItem.ToPull Then

                            LogAction(sLogfilePath, "Download Messages Datatable")
                            Messages(_ForceDownload)
                        End If
                    Case DownloadDescriptions.TaxRate
                        If oItem.ToPull Then

                            LogAction(sLogfilePath, "Download TaxRate Datatable")
                            TaxRates(_ForceDownload)
                        End If

                    Case DownloadDescriptions.ProgramYears
                        If oItem.ToPull Then

                            LogAction(sLogfilePath, "Download ProgramYears Datatable")
                            ProgramYears(_ForceDownload)
                        End If
                    Case DownloadDescriptions.AgencyVendorSponsoredPrograms
                        If oItem.ToPull Then

                            LogAction(sLogfilePath, "Download AgencyVendorSponsoredPrograms Datatable")
                            AgencyVendorSponsoredProgramsData()
                        End If

                    Case DownloadDescriptions.CalculationMethods
                        If oItem.ToPull Then

                            LogAction(sLogfilePath, "Download CalculationMethods Datatable")
                            CalculationMethods(_ForceDownload)

                        End If
                End Select
                ' Reached only when the item's step returned normally, including items that were
                ' skipped, so this item is not repeated on a retry pass.
                oItem.ToPull = False
            Catch ex As IsNotOnlineException
                LogAction(sLogfilePath, ex.Message)
                Exit For
            Catch ex As Exception
                ' Any other failure is logged, the item is marked to run again, and the overall
                ' result becomes a failure. The loop then continues with the next item.
                LogAction(sLogfilePath, ex.Message)
                oItem.ToPull = True
                downloadFailed = True
            End Try
            LogAction(sLogfilePath, "Increment Status Bar")
            ' The bar advances after each item, whether it ran, was skipped or failed. Only the
            ' offline exit leaves it short of its maximum.
            objRIAASplashStatusBar.IncrementStatusBar()
        Next
        objRIAASplashStatusBar.Hide()
        LogAction(sLogfilePath, "FINISH")
        Return Not downloadFailed
    End Function


    ''' <summary>
    ''' Opens the file, appends one line and closes it on each call, so every message is on disk
    ''' before the next step begins. A missing file is created first. I/O errors go to the caller;
    ''' inside Download's Try, such an error counts as a failure of the current item.
    ''' </summary>
    Private Shared Sub LogAction(ByVal sLogFilePath As String, ByVal sMessage As String)
        Dim sw As System.IO.StreamWriter
        If Not IO.File.Exists(sLogFilePath) Then
            sw = IO.File.CreateText(sLogFilePath)
        Else
            sw = New System.IO.StreamWriter(sLogFilePath, True)
        End If
        sw.WriteLine(sMessage)
        sw.Close()
    End Sub

End Class
