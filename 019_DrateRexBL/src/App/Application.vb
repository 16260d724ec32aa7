' Holds one household application as the single row of an "Application" DataTable, inside a
' DataSet whose other tables feed the members, income, notes, actions, referrals, claims and
' trash-sticker collections. The constructors load that data from a local file, from the service
' by key, from an empty schema for a new head of household, or from a copy of a stored
' application. Every path ends in LoadFromDataSet, which builds the collections, permissions and
' validator; StartValidation then runs ValidateAll on a worker thread. Properties read and write
' the row and often recalculate the matrix or revalidate. SaveEAPApp uploads the data or writes
' local files.
Option Explicit On
Option Strict Off

#Region " Imports "

Imports Normetra.Utils
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.RIAAException
Imports DrateRex.BL.ZalvaRio
Imports DrateRex.BL.RIAAUser
Imports Normetra.BL.BrokenRules
Imports DrateRex.BL.SecurityBase
Imports System.Collections.ObjectModel
Imports System.IO
Imports DrateRex.BL.SyraBex
Imports DrateRex.BL.AlleRix
Imports DrateRex.BL.DorvaTor
Imports DrateRex.BL.ObtaTro
Imports DrateRex.BL.Security
Imports DrateRex.BL.QualeDor
Imports DrateRex.BL.DalvoNex
Imports DrateRex.BL.RIAAActionsSetup
Imports DrateRex.BL.EVDELINCodes
Imports DrateRex.UTIL
Imports DrateRex.BL.WelleFen.Base
Imports System.Data.SqlClient
Imports DrateRex.DrateRexEnums
Imports DrateRex.BL.WelleFen.ClientOperations
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Windows.Forms
Imports DrateRex.Classes
Imports DrateRex.DA.DrateRexDA
Imports DrateRex.BL.Security.RIAAIdentity
Imports DrateRex.BL.Common
Imports DrateRex.BL.Agency
Imports DrateRex.BL.FundSrc
Imports DrateRex.BL.PovGuide
Imports DrateRex.BL.User
Imports DrateRex.BL.Vendors
Imports DrateRex.BL.RestrictedSSN
Imports DrateRex.BL.Codes
Imports DrateRex.BL.ActionsStuff
Imports DrateRex.BL.ClaimType
Imports DrateRex.BL.RIAAClaims
Imports Utils.StateMgmt
Imports DrateRex.BL.RIAASecurity
Imports System.Runtime.InteropServices

#End Region

Namespace App
    Partial Public Class Application
        Inherits WelleFen.Base

#Region " Public Events "



        ''' <summary>
        ''' Raised again, with the same sender and arguments, by the handler for the claims
        ''' collection's TaxAmountChanged event, so code that holds only the application can react
        ''' to claim tax changes. Shadows hides any base-class member of the same name, so listeners
        ''' must subscribe through a reference typed as this class.
        ''' </summary>
        Public Shadows Event TaxAmountChanged As EventHandler


#End Region

#Region "Properties"
        ''' <summary>
        ''' The single row of the Application table that nearly every property below reads and
        ''' writes. Each constructor assigns it before the first property access: a new row in the
        ''' head-of-household constructor, row 0 of the copied data in the import constructor, and
        ''' row 0 of the decompressed data in LoadExisting. It is replaced whenever LoadExisting
        ''' reloads, including after a successful server save.
        ''' </summary>
        Private _oMyRow As DataRow
        ''' <summary>
        ''' Owns the Application table and its child tables, such as Members, IncomeTypes,
        ''' IncomeDetails, Notes, Actions, Referrals, Claims and TrashStickers. SaveEAPApp
        ''' compresses the whole set with its schema after adding the CurrentMatrix and BrokenRules
        ''' tables, and LoadExisting replaces it with freshly decompressed data.
        ''' </summary>
        Private oMyDataSet As DataSet

        ''' <summary>
        ''' Opened on the loaded .riaa file with FileShare.None, so no other open of that file
        ''' succeeds while this application holds it. SaveEAPApp, Close, Delete and Dispose close it
        ''' and set it to Nothing; SaveEAPApp does so first, so the file can be rewritten or deleted
        ''' during the save.
        ''' </summary>
        Private _oStream As FileStream
        ''' <summary>
        ''' Decided once in the private constructor and cleared when the import check in the
        ''' head-of-household constructor gets an IsNotOnlineException. CheckNewHOH and
        ''' CheckNewHOHAgainstMembers return an empty message while it is False,
        ''' LoadExisting(Integer) throws IsNotOnlineException, and SaveEAPApp takes the local-file
        ''' path unless it is True.
        ''' </summary>
        Private _bIsOnline As Boolean = False
        ''' <summary>
        ''' True only after the head-of-household constructor; the import constructor sets False.
        ''' ProgramYear writes 0 instead of a date-based year into a missing column while it is
        ''' True, DeleteChecks refuses to delete, and a successful server save clears it.
        ''' </summary>
        Private _bIsNew As Boolean = False
        ''' <summary>
        ''' Section locks set by LoadFromDataSet from the user's edit rights, or forced True when
        ''' the application date falls before the acting agency's fiscal start. The IsEAPReadOnly,
        ''' IsCIReadOnly and IsSharedReadOnly properties combine them with _bEditMode.
        ''' </summary>
        Private _bIsEAPReadonly As Boolean = False
        Private _bIsCIReadonly As Boolean = False
        ''' <summary>
        ''' Edit mode: True after creating or importing, False after a successful server or local
        ''' save, and otherwise changed through SetEditMode. While it is False every ReadOnly
        ''' property reports True.
        ''' </summary>
        Private _bEditMode As Boolean = False
        ''' <summary>
        ''' Lets GetPreviousSummerFill start a lookup. FinishGetPreviousSummerFill clears it only
        ''' after the lookup completes, and the EAPStatus setter sets it again, so a status change
        ''' makes the next call fetch afresh.
        ''' </summary>
        Private _bShouldCalcPrevSummerFill As Boolean = True
        Private _bShouldCheckPrevAirCon As Boolean = True
        Private _bShouldCheckPrevClaimAcctNmbr As Boolean = True
        ''' <summary>
        ''' Gate for StartValidation and for setters that validate only when it is True, such as
        ''' BudgetBilling. Each constructor holds it False while it writes defaults and loads data,
        ''' so those writes start no validation runs, and sets it True just before its one
        ''' StartValidation call.
        ''' </summary>
        Private _bOkToValidate As Boolean = False
        ''' <summary>
        ''' Exposed as HasChanges. HandlePropertyChanged sets it for properties marked
        ''' ChangesData(True); the new and import constructors set it because their rows exist only
        ''' in memory; a completed server or local save clears it.
        ''' </summary>
        Private _bNeedsToSave As Boolean = False
        ''' <summary>
        ''' Delete rights set by LoadFromDataSet from the user's functions, or forced False for
        ''' applications dated before the agency's fiscal start. DeleteChecks refuses when the
        ''' section exists on the application and the matching right is missing.
        ''' </summary>
        Private _bCanEAPDelete As Boolean = False
        Private _bCanCIDelete As Boolean = False
        Private _bMembersChanged As Boolean = False

        ''' <summary>
        ''' True after loading from a local file. Delete then removes the local file instead of
        ''' calling the service, and a successful server save deletes the local copy and clears the
        ''' file names.
        ''' </summary>
        Private _bIsSavedLocal As Boolean = False
        ''' <summary>
        ''' Amounts from the poverty guideline row last used by IncomeLevel. SaveEAPApp places them
        ''' in the details logged when the server reports a matrix points and regular benefit
        ''' mismatch, so they reflect the last IncomeLevel read.
        ''' </summary>
        Private _nLastPovertyPerFamilyAmount As Decimal = 0
        Private _nLastPovertyPerPersonAmount As Decimal = 0

        ''' <summary>
        ''' Status values copied from Codes.CommonInternalIDs in the private constructor. The
        ''' EAPStatus and CentralAppStatus setters compare against the not-applying values, and
        ''' HandlePropertyChanged writes the incomplete and approved values straight into the row
        ''' without going through the setters.
        ''' </summary>
        Private _nEAPNotApplyingFor As Integer = 0
        Private _nEAPIncomplete As Integer = 0
        Private _nCentralNotApplyingFor As Integer = 0
        Private _nCentralApproved As Integer = 0
        ''' <summary>
        ''' County key taken from the CountyKey column by LoadFromDataSet, or 0 when that column is
        ''' null. CountyName and SetCountyRegionalDifferenceAdder look counties up by this field
        ''' rather than by the column.
        ''' </summary>
        Private _nCounty As Integer
        ''' <summary>
        ''' Joined by plain concatenation of the application path and the offlineappsfolder setting,
        ''' with no separator added between them. SaveEAPApp appends a generated name to it on the
        ''' first local save.
        ''' </summary>
        Private _sOfflineAppsFolder As String = ""
        Private _sFileName As String = ""

        ''' <summary>
        ''' Base name for the three family-development companion files: the main file name without
        ''' its last five characters, or the generated name without extension on a first local save.
        ''' For "folder\ABC.riaa" it is "folder\ABC", and the companions are "folder\ABCFDMA.riaa",
        ''' "folder\ABCFDAPG.riaa" and "folder\ABCFDAPN.riaa".
        ''' </summary>
        Private _FDFileName As String = ""
        Private Const EAPProps As String = ""

        ''' <summary>
        ''' Raised again from the members collection's InvalidPropertyValue event with the same
        ''' property name, message and sender.
        ''' </summary>
        Public Shadows Event InvalidPropertyValue As InvalidPropertyValueEventHandler
        ''' <summary>
        ''' Raised by the CentralAppStatus setter and by HandlePropertyChanged when an edit to a
        ''' central-intake property sets the status to approved.
        ''' </summary>
        Public Event CentralAppStatusChanged As CentralAppStatusChangedEventHandler

        ''' <summary>
        ''' WithEvents, so CountsNeedUpdated runs CalculateCounts and InvalidPropertyValue is passed
        ''' on. LoadFromDataSet creates it once and reloads the same instance afterwards; assigning
        ''' Nothing in Dispose also detaches both handlers.
        ''' </summary>
        Private WithEvents _oMembers As Members
        ''' <summary>
        ''' Built in LoadFromDataSet after the members, because its constructor and its Load method
        ''' take the members collection together with the income tables.
        ''' </summary>
        Private _oIncomeDetails As IncomeDetails = Nothing
        ''' <summary>
        ''' Created on first read of FuelMatrix and kept for the object's life; LoadFromDataSet
        ''' never rebuilds it.
        ''' </summary>
        Private _oFuelMatrix As FuelMatrix
        Private _oNotes As Notes
        Private _oActions As Actions
        Private _oHOH As HOH
        Private _oReferrals As Referrals
        ''' <summary>
        ''' Created either lazily by the Matrix property or by LoadFromDataSet, whichever runs
        ''' first. SetMatrixDollarsPt reads Matrix.ObjectData inside the new and import constructors
        ''' before LoadFromDataSet, so in those paths the lazy property creates it.
        ''' </summary>
        Private _oMatrix As Matrix
        ''' <summary>
        ''' WithEvents, so tax changes on claims surface as this class's TaxAmountChanged. Reloads
        ''' clear and refill this instance rather than replacing it, which keeps the handler
        ''' attached.
        ''' </summary>
        Private WithEvents _oClaims As Claims
        Private _oTrashStickers As TrashStickers
        Private _oMemberRelationshipTable As DataTable
        Private _oPovGuide As PovGuidelines

        ''' <summary>
        ''' Household counts filled by CalculateCounts and exposed through the Count properties.
        ''' IncomeLevel takes the household size from here, so it is only as current as the last
        ''' recount.
        ''' </summary>
        Private _nCountInHousehold As Integer = 0
        Private _nCountDisabled As Integer = 0
        Private _nCountNativeAmerican As Integer = 0
        Private _nCountVeterans As Integer = 0
        Private _nCountElderly As Integer = 0
        Private _nCount0_2 As Integer = 0
        Private _nCount3_5 As Integer = 0
        Private _nCount0_5 As Integer = 0
        Private _nCount0_18 As Integer = 0
        ''' <summary>
        ''' Loaded afresh by every LoadFromDataSet call; the Users property reads its collection and
        ''' so needs a completed load.
        ''' </summary>
        Private oUsers As UserSupport

        ''' <summary>
        ''' Created in the private constructor so the head-of-household constructor can test the SSN
        ''' before anything else is built.
        ''' </summary>
        Private _oRestrictedSSN As RestrictedSSN

        ''' <summary>
        ''' Created as the last step of LoadFromDataSet and Nothing until then. County,
        ''' ApplicationDate, EAPStatus and the summer and local-fund status setters test it for
        ''' Nothing first; DwellingType, HeatFuelType, IsHeatSourceOperable, BudgetBilling and the
        ''' methods at the end of the class call it directly, so they expect a completed load.
        ''' </summary>
        Private _oValidator As AppValidationProvider

        Private _oZipCodes As ZipCodes
        ''' <summary>
        ''' These fields are created by their initializers before any constructor body runs, so
        ''' SetupLists and LoadFromDataSet can call LoadExisting on them without Nothing checks.
        ''' </summary>
        Private _oAgencyCounties As New AgencyCounties
        Private _oFundSrc As New FundingSource
        ''' <summary>
        ''' Source of every code-list view built in SetupLists and of the code keys that
        ''' KeyByInternalID returns for the status defaults and for AnyEapStatusApproved.
        ''' </summary>
        Private _oCodes As New Codes(0, False, "Select All", False, "IsSelected")
        Private _oAgencyActions As New ActionsSupport
        ''' <summary>
        ''' _ProgramYear mirrors the row's ProgramYear once LoadFromDataSet has run;
        ''' IncomeLevelDisplay and FinishGetPreviousSummerFill read this field rather than the
        ''' column.
        ''' </summary>
        Private _ProgramYears As New ProgramYears
        Private _ProgramYear As Integer = 0

        ''' <summary>
        ''' Lookup lists built once per instance by SetupLists, mostly DataViews over the code
        ''' categories held by _oCodes; Dispose releases each of them.
        ''' </summary>
        Private _oPossibleAppliedAt As DataTable
        Private _oPossibleCIDwellingType As DataView
        Private _oPossibleDwellingTypes As DataView
        Private _oPossibleEAPApplicationStatusTypes As DataView
        Private _oPossibleEdTypes As DataView
        Private _oPossibleFamilyTypes As DataView
        Private _oPossiblegenders As DataTable
        Private _opossibleHeatFuelTypes As DataView
        Private _opossiblePrimaryCoolingTypes As DataView
        Private _oPossibleInsuranceTypes As DataView
        Private _oPossibleOwnerInfo As DataView
        Private _oPossibleOwnershipTypes As DataView
        Private _oPossibleRaceTypes As DataView
        Private _oPossibleEthnicityTypes As DataView
        Private _oPossibleRelationshipTypes As DataView
        Private _oPossibleSummerCoolApplicationStatusTypes As DataView
        Private _oPossibleSummerFillAPplicationStatusTypes As DataView
        Private _oPossibleLocalFundApplicationStatusTypes As DataView
        Private _oPossibleClaimTypes As DataView
        Private _oPossibleClaimStatus As DataView
        Private _oPossibleReferralTypes As DataView
        Private _oPossibleActions As DataView
        Private _oPossibleReferralOptions As DataView
        Private _oPossibleLanguages As DataView
        ''' <summary>
        ''' A table copy of the denial-reason view, rebuilt on every SetupLists call with an extra
        ''' first row whose CodeKey is "-1" and whose description is one space, so bound lists offer
        ''' an empty choice that matches the -1 the denial-key getters return for null.
        ''' </summary>
        Private _oPossibleDenialReasons As DataTable

        ''' <summary>
        ''' Agency rows that link an EAP vendor and program year to a sponsored program with a
        ''' RemainingParticipation value. Loaded in LoadFromDataSet and filtered by
        ''' UpdateHasVendorSponsored and SetVendorSponsoredProgram.
        ''' </summary>
        Private _oAgencyVendorSponsoredPrograms As New AgencyVendorSponsoredPrograms

        ''' <summary>
        ''' Service object used by SaveEAPApp, on the online path only, to send each
        ''' family-development table after the application itself has been saved.
        ''' </summary>
        Private FDservice As New FamilyDevelopmentMatrix

        ''' <summary>
        ''' Single tables handed in and out through the family-development properties; the indexed
        ''' properties also keep their last table here.
        ''' </summary>
        Private _FDMatrixAssessmentList As DataTable
        Private _FDMatrixAssessment As DataTable
        Private _FDActionPlan As DataTable
        Private _FDActionPlanGoals As DataTable
        Private _FDActionPlanNotes As DataTable

        ''' <summary>
        ''' Tables kept by name for the indexed family-development properties. They come from the
        ''' companion files when a local file is loaded, are sent and then emptied after a server
        ''' save, and are compressed into the companion files on a local save.
        ''' </summary>
        Private _FDMatrixAssessmentDataset As New DataSet
        Private _FDActionPlanGoalsDataSet As New DataSet
        Private _FDActionPlanNotesDataSet As New DataSet

        ''' <summary>
        ''' Set only through UpdateHasVendorSponsored; CFLEnabled combines it with IsEAPEnabled.
        ''' </summary>
        Private _HasVendorSponsoredProgram As Boolean = False

        ''' <summary>
        ''' One-shot flag: set after a server save and read by the next ValidateAll, which marks
        ''' every broken rule acknowledged and then sets it back to False.
        ''' </summary>
        Private _bAcknowledgeAllBrokenRules As Boolean = False
        ''' <summary>
        ''' True from StartValidation until ValidateAll finishes on its worker thread; the CanClick
        ''' properties report False meanwhile.
        ''' </summary>
        Private _bValidating As Boolean = False
        Private _bHoHIsEditable As Boolean = False

#End Region

#Region "Constructors"

        ''' <summary>
        ''' Common setup that each public constructor runs first: base construction, status values,
        ''' the online check, the offline folder path, and the zip-code and restricted-SSN helpers.
        ''' Being Private, it cannot produce an application without data.
        ''' </summary>
        Private Sub New()
            MyBase.New(True)
            Me._nEAPNotApplyingFor = Codes.CommonInternalIDs.EAPAppStatusNotApplyingFor
            Me._nEAPIncomplete = Codes.CommonInternalIDs.EAPAppStatusIncomplete
            Me._nCentralApproved = Codes.CommonInternalIDs.CentralAppStatusApproved
            Me._nCentralNotApplyingFor = Codes.CommonInternalIDs.CentralAppStatusNotApplyingFor
            ' AndAlso skips the ping when the user forces offline mode. Nothing re-runs the ping
            ' afterwards; SaveEAPApp only re-tests ForceOffLine.
            _bIsOnline = (Not oUser.ForceOffLine AndAlso Ping.IsOnline())
            _sOfflineAppsFolder = Normetra.Utils.FileSystem.ApplicationPath() & oUser.ApplicationSettings("offlineappsfolder")
            Me._oZipCodes = New ZipCodes
            _oRestrictedSSN = New RestrictedSSN(False)
        End Sub

        ''' <summary>
        ''' Loads a locally saved application, locking its file until Close, Delete, Dispose or a
        ''' save. Validation starts only after the whole load, companion files included, has
        ''' finished.
        ''' </summary>
        Public Sub New(ByVal sFileName As String)
            Me.New()
            _bOkToValidate = False
            _sFileName = sFileName
            LoadExisting(sFileName)
            _bOkToValidate = True
            StartValidation()
        End Sub

        ''' <summary>
        ''' Loads a stored application from the service by its key through LoadExisting(Integer),
        ''' then starts validation on a worker thread.
        ''' </summary>
        Public Sub New(ByVal nApplicationKey As Integer)
            Me.New()
            _bOkToValidate = False
            _bIsNew = False

            ' As while a new application's defaults are written, property-changed events stay off
            ' while the stored application is loaded, so loading it (the matrix worked out again)
            ' does not mark it as changed.
            bFirePropertyChangedEvent = False
            LoadExisting(nApplicationKey)
            bFirePropertyChangedEvent = True
            _bOkToValidate = True
            StartValidation()

        End Sub

        ''' <summary>
        ''' Creates a new application for a head of household. It can throw
        ''' ZalvaRioException, RIAAHOHAlreadyExistsException or RIAAPossibleImportException
        ''' before any dataset is built. The caller has to handle each one, for example by offering
        ''' the rows carried by the import exception.
        ''' </summary>
        Public Sub New(ByVal sSSN As String, _
                                   ByVal sFirstName As String, _
                                   ByVal sLastName As String, _
                                   ByVal DOB As Date, _
                                   ByVal nProgramType As Integer, _
                                   Optional ByVal sMidInitial As String = "", _
                                   Optional ByVal sSuffix As String = "", _
                                   Optional ByVal bSkipImportCheck As Boolean = False, _
                                   Optional ByVal ProgramYear As Integer = 0)
            Me.New()
            _bOkToValidate = False
            Dim sPath As String
            Dim nCount As Integer
            Dim nAppCount As Integer
            Dim dtPossibleImport As DataTable = Nothing
            Dim sMessage As String
            Dim sSQL As String
            Dim drApp As DataRow
            Dim ex As IsNotOnlineException
            Dim bShowDialog As Boolean
            Dim nAppNum As Integer
            Dim drImport As DataRow
            Dim bHasExisting As Boolean = False

            ' Stored before any checks; LoadFromDataSet later overwrites it from the row's
            ' ProgramYear.
            _ProgramYear = ProgramYear

            Try
                ' Dashes are removed first so the restricted-SSN test, the service lookup and the
                ' filter below all see digits only: "ddd-dd-dddd" becomes "ddddddddd".
                sSSN = sSSN.Replace("-", "")

                ' A restricted SSN stops creation with ZalvaRioException unless the user holds
                ' EditAppsWithRestrictedSSN; nothing has been built yet, so nothing needs undoing.
                If _oRestrictedSSN.IsRestricted(sSSN) Then
                    If Not oUser.CanDoThis(RIAAIdentity.RIAAFunctions.EditAppsWithRestrictedSSN) Then
                        Throw New ZalvaRioException
                    End If
                End If

                ' Only IsNotOnlineException is caught by this block, because ex is declared as
                ' that type; the duplicate-head-of-household exception thrown inside passes
                ' straight to the caller.
                Try
                    ' Asked with program year 0 and the SSN only; the filter below adds the
                    ' requested year, name and date of birth.
                    dtPossibleImport = CheckForPossibleImport(sSSN, 0)

                    ' DataTable.Select filter for an exact match on name, date of birth, SSN and
                    ' program year. Apostrophes are doubled so a last name such as O'Neil becomes
                    ' O''Neil and cannot end the quoted literal early; the date uses its default
                    ' string form, and the SSN and year are written unquoted.
                    sSQL = String.Format("HOHName = '{0} {1}' AND HOHDOB = '{2}' AND HOHSSN = {3} AND ProgramYear = {4}", Replace(sFirstName, "'", "''"), Replace(sLastName, "'", "''"), DOB, sSSN, ProgramYear)


                    ' Any exact match aborts creation. The message then describes every returned
                    ' row, not only the matching one: nCount is the full row count, so two rows
                    ' give "2 other applications" and numbered "Application 1" and "Application 2"
                    ' headings.
                    If dtPossibleImport.Select(sSQL).Count > 0 Then
                        sMessage = "There is a Head of Household with this SSN on "
                        nCount = dtPossibleImport.Rows.Count
                        If nCount = 1 Then
                            sMessage = sMessage & "another application."
                        Else
                            sMessage = sMessage & dtPossibleImport.Rows.Count.ToString & " other applications"
                        End If

                        For Each drApp In dtPossibleImport.Rows
                            If CBool(drApp.Item("ForThisAgency")) Then
                                bHasExisting = True
                            End If
                            nAppNum = nAppNum + 1
                            sMessage = sMessage & vbCrLf & vbCrLf
                            If nCount > 1 Then
                                sMessage = sMessage & "Application " & nAppNum.ToString _
                                & " information:" & vbCrLf
                            Else
                                sMessage = sMessage & "Application information:" & vbCrLf
                            End If

                            ' Rows owned by the user's agency show the full head-of-household
                            ' details; others show only the name and the owning agency's contact
                            ' details.
                            If CBool(drApp.Item("ForThisAgency")) Then
                                sMessage = sMessage & Me.FormatHOHInformation(drApp)
                            Else
                                sMessage = sMessage + _
                                ("HOH: " + drApp.Item("HOHName") + vbCrLf)
                                sMessage = sMessage & _
                                FormatAgencyInformation(CInt(drApp.Item("AgencyKey")), _
                                                        CDate(drApp.Item("dteApplication")), _
                                                        CStr(drApp.Item("AppStatus")))
                            End If
                        Next
                        Throw New RIAAHOHAlreadyExistsException(sMessage)
                    End If
                Catch ex
                    ' When offline, the import offer is skipped and the object stays offline, so
                    ' the new application can later only be saved locally until reopened online.
                    bSkipImportCheck = True
                    _bIsOnline = False
                End Try


                ' Rows came back but none matched exactly: instead of creating, the caller gets
                ' RIAAPossibleImportException with the rows, a DoImport column set False on each
                ' row and a FullAddress expression column. For parts H, A1, A2, C, S, Z and Z4 the
                ' expression gives "H A1 A2 C, S Z-Z4". Passing bSkipImportCheck bypasses this
                ' step.
                If Not bSkipImportCheck AndAlso Not dtPossibleImport Is Nothing AndAlso dtPossibleImport.Rows.Count <> 0 Then
                    nAppCount = 0
                    bShowDialog = False
                    dtPossibleImport.Columns.Add("DoImport", GetType(Boolean))
                    dtPossibleImport.Columns.Add("FullAddress", GetType(String), "HouseNmbr + ' ' + Address1 + ' ' + Address2 + ' ' + City + ', ' + State + ' ' + ZipCode + '-' + Zip4")
                    For Each drImport In dtPossibleImport.Rows
                        drImport.Item("DoImport") = False
                    Next
                    Throw New RIAAPossibleImportException(dtPossibleImport)
                End If

                ' From here the application is built. Property-changed events stay off while
                ' defaults are written, so the defaults do not reach HandlePropertyChanged.
                bFirePropertyChangedEvent = False
                _bIsNew = True
                ' Must run before the defaults below, because the signer relationship lookup reads
                ' the relationship view that SetupLists fills.
                SetupLists()


                'Get Clean dataset
                sPath = AppPath & oUser.ApplicationSettings("applicationschema")
                ' An empty dataset built from the schema file named by the applicationschema
                ' setting; its Application table receives one new row that becomes the current
                ' row.
                oMyDataSet = GetDS(sPath)
                _oMyRow = oMyDataSet.Tables("Application").NewRow
                oMyData = oMyDataSet.Tables("Application")
                oMyData.Rows.Add(_oMyRow)
                ' Defaults come from the signed-in user: today's date, a blank applied-at code,
                ' the user's location, key, initials and location name, and a state chosen by the
                ' user's license string.
                ApplicationDate = Date.Today
                AppliedAt = ""
                LocationKey = oUser.CurrentLocationKey
                UserKey = oUser.UserKey
                Interviewer = oUser.Initials
                State = CType(IIf(oUser.UserLicense.Equals("EvvaRex"), "SD", "IN"), String)
                RemoteLocation = oUser.CurrentLocationName

                ' Starting adder from the user; for a row with a county, LoadFromDataSet may later
                ' replace it with that county's adder.
                _oMyRow.Item("MatrixAdder") = oUser.MatrixAdder
                'Needs to be initialized to 0 instead of null
                If (_oMyRow.Item("MatrixPoints") Is DBNull.Value) Then
                    _oMyRow.Item("MatrixPoints") = 0
                End If
                _oMyRow.Item("ElectricAdder") = oUser.ProgramElectricAdder

                ' Sets MatrixAmountPer for the year. This reaches the Matrix property, which
                ' creates the matrix here, before LoadFromDataSet.
                SetYearBasedData(ProgramYear)

                _oMyRow.Item("AgencyKey") = oUser.ActAsAgencyKey

                ' DataView.Find searches on the view's sort column, so the sort is switched to
                ' InternalID to locate the Self relationship, its CodeKey is stored, and the
                ' earlier sort is restored for the bound list.
                Dim HOHRelationShipToSignerSort As String = _oPossibleRelationshipTypes.Sort
                Dim HOHRelationShipToSignerIndex As Integer
                _oPossibleRelationshipTypes.Sort = "InternalID"
                HOHRelationShipToSignerIndex = _oPossibleRelationshipTypes.Find(QualeDor.Codes.CommonInternalIDs.RelationshipSelf)
                HOHRelationShipToSigner = CInt(_oPossibleRelationshipTypes.Item(HOHRelationShipToSignerIndex).Item("CodeKey"))
                _oPossibleRelationshipTypes.Sort = HOHRelationShipToSignerSort

                ' The program type picks the section that starts in progress: the central-app key
                ' marks a central application and sets every EAP status to not applying, and the
                ' program key does the reverse. Any other value leaves the statuses and both Has
                ' flags as the schema left them.
                Select Case nProgramType
                    Case oUser.CentralAppCK
                        CentralAppStatus = CInt(_oCodes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusIncomplete))
                        _oMyRow.Item("HasEAPApp") = False
                        _oMyRow.Item("HasCentralApp") = True
                        EAPStatus = CInt(_oCodes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusNotApplyingFor))
                        SummerCoolStatus = CInt(_oCodes.KeyByInternalID(Codes.CommonInternalIDs.SummerCoolAppStatusNotApplyingFor))
                        SummerFillStatus = CInt(_oCodes.KeyByInternalID(Codes.CommonInternalIDs.SummerFillAppStatusNotApplyingFor))
                        LocalFundingProgram = CInt(_oCodes.KeyByInternalID(Codes.CommonInternalIDs.LocalFundingNotApplyingFor))

                    Case oUser.ProgramCK
                        EAPStatus = CInt(_oCodes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusIncomplete))
                        SummerCoolStatus = CInt(_oCodes.KeyByInternalID(Codes.CommonInternalIDs.SummerCoolAppStatusNotApplyingFor))
                        SummerFillStatus = CInt(_oCodes.KeyByInternalID(Codes.CommonInternalIDs.SummerFillAppStatusNotApplyingFor))
                        LocalFundingProgram = CInt(_oCodes.KeyByInternalID(Codes.CommonInternalIDs.LocalFundingNotApplyingFor))
                        _oMyRow.Item("HasEAPApp") = True
                        _oMyRow.Item("HasCentralApp") = False
                        CentralAppStatus = CInt(_oCodes.KeyByInternalID(Codes.CommonInternalIDs.CentralAppStatusNotApplyingFor))

                End Select

                ' Passes the head-of-household identity, program type and year on to
                ' LoadFromDataSet, which hands the identity to the members collection constructor.
                LoadFromDataSet(sSSN, sFirstName, sLastName, DOB, nProgramType, sMidInitial, sSuffix, ProgramYear)
                ' Sets HasVendorSponsoredProgram for the electric vendor key, which reads -1 on a
                ' fresh row.
                UpdateHasVendorSponsored(ElectricEAPVendorKey)

                ' Events back on and validation allowed, then the object is marked unsaved and
                ' editable before the first validation run starts.
                bFirePropertyChangedEvent = True
                _bOkToValidate = True
                _bNeedsToSave = True
                _bEditMode = True

                StartValidation()


            Finally
                'Always execute this code regardless of exception.
                If dtPossibleImport IsNot Nothing Then
                    dtPossibleImport.Dispose()
                    dtPossibleImport = Nothing
                End If
            End Try


        End Sub

        ''' <summary>
        ''' Starts a new application from a stored one: the data is fetched by key, emptied of
        ''' claims, actions, income details and optionally notes, and its key, vendor, account and
        ''' status fields are reset before loading, so the household and dwelling details are kept.
        ''' </summary>
        Public Sub New(ByVal nImportApplicationKey As Integer, ByVal bImportNotes As Boolean, ByVal nProgramType As Integer, ByVal ProgramYear As Integer)
            Me.New() 'instantiates all of the sub objects
            Dim nHOHRelationShipToSignerIndex As Integer
            _bOkToValidate = False

            Dim oNewDataSet As DataSet
            Dim dtMembers As DataTable
            Dim sHOHRelShipToSignerSort As String
            Dim nMemberKey As Integer

            Try
                bFirePropertyChangedEvent = False
                _bIsNew = False
                SetupLists()

                ' The same service call that LoadExisting(Integer) uses, decompressed here
                ' directly so the tables can be trimmed before any collection sees them.
                oNewDataSet = Compression.DecompressDataSet(RIAAWServiceProxy.GetApplicationData(nImportApplicationKey))

                If Not bImportNotes Then
                    oNewDataSet.Tables("Notes").Rows.Clear()
                End If

                oNewDataSet.Tables("Claims").Rows.Clear()
                oNewDataSet.Tables("Actions").Rows.Clear()
                oNewDataSet.Tables("IncomeDetails").Rows.Clear()

                oMyDataSet = oNewDataSet
                _oMyRow = oMyDataSet.Tables("Application").Rows(0)
                oMyData = oMyDataSet.Tables("Application")
                ' Zeroed so the previous year's figure does not carry over;
                ' FinishGetPreviousSummerFill can fill it later.
                _oMyRow.Item("PreviousSummerFill") = 0 ' InitializeByImport

                'Reset key in case import button is clicked more than once
                _oMyRow.Item("ApplicationKey") = -1
                ' PrevAppKey records the source application, and the -1 key makes
                ' ApplicationKeyDisplay show a blank until a server save assigns a key.
                _oMyRow.Item("PrevAppKey") = nImportApplicationKey

                _oMyRow.Item("ProgramYear") = ProgramYear
                ' Vendors and account numbers are cleared. -1 is also what the vendor getters
                ' report for a null column, and an ElectricEAPVendorKey of 0 or less skips the
                ' vendor lookup in LoadFromDataSet.
                _oMyRow.Item("HeatEAPVendorKey") = -1 ' InitializeByImport
                _oMyRow.Item("ElectricEAPVendorKey") = -1 ' InitializeByImport
                _oMyRow.Item("HeatAccountNumber") = "" ' InitializeByImport
                _oMyRow.Item("ElectricAccountNumber") = "" ' InitializeByImport
                _oMyRow.Item("NoMail") = False 'Gen Key rule for new apps

                ' The same user-based defaults as a new application, so the copy belongs to the
                ' current agency, location and user.
                ApplicationDate = Date.Today
                AppliedAt = ""
                _oMyRow.Item("AgencyKey") = oUser.ActAsAgencyKey
                LocationKey = oUser.CurrentLocationKey
                UserKey = oUser.UserKey
                Interviewer = oUser.Initials
                State = CType(IIf(oUser.UserLicense.Equals("EvvaRex"), "SD", "IN"), String)
                RemoteLocation = oUser.CurrentLocationName

                ' A failure while setting this flag is wrapped in a RIAAException object and the
                ' import carries on.
                Try
                    NotifyLetterPrinted = False
                Catch ex As Exception
                    Dim oException As New RIAAException(ex)
                End Try

                _oMyRow.Item("BenefitCrisis") = 0
                _oMyRow.Item("UseEarnedIncome") = False ' InitializeByImport

                _oMyRow.Item("MatrixAdder") = oUser.MatrixAdder
                _oMyRow.Item("ElectricAdder") = oUser.ProgramElectricAdder

                ' Year-based matrix amount for the requested year, which was written into the row
                ' above.
                SetYearBasedData(ProgramYear)

                sHOHRelShipToSignerSort = _oPossibleRelationshipTypes.Sort
                _oPossibleRelationshipTypes.Sort = "InternalID"
                nHOHRelationShipToSignerIndex = _oPossibleRelationshipTypes.Find(QualeDor.Codes.CommonInternalIDs.RelationshipSelf)
                HOHRelationShipToSigner = CInt(_oPossibleRelationshipTypes.Item(nHOHRelationShipToSignerIndex).Item("CodeKey"))
                _oPossibleRelationshipTypes.Sort = sHOHRelShipToSignerSort

                ' Summer statuses restart as not applying whatever the program type; the Select
                ' below then sets the EAP and central statuses as the head-of-household
                ' constructor does.
                SummerCoolStatus = CInt(_oCodes.KeyByInternalID(Codes.CommonInternalIDs.SummerCoolAppStatusNotApplyingFor))
                SummerFillStatus = CInt(_oCodes.KeyByInternalID(Codes.CommonInternalIDs.SummerFillAppStatusNotApplyingFor))

                Select Case nProgramType
                    Case oUser.CentralAppCK
                        CentralAppStatus = CInt(_oCodes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusIncomplete))
                        _oMyRow.Item("HasEAPApp") = False
                        _oMyRow.Item("HasCentralApp") = True
                        EAPStatus = CInt(_oCodes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusNotApplyingFor))
                    Case oUser.ProgramCK
                        EAPStatus = CInt(_oCodes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusIncomplete))
                        _oMyRow.Item("HasEAPApp") = True
                        _oMyRow.Item("HasCentralApp") = False
                        CentralAppStatus = CInt(_oCodes.KeyByInternalID(Codes.CommonInternalIDs.CentralAppStatusNotApplyingFor))

                End Select

                'Give Member Keys of less than zero so we can import notes
                dtMembers = oMyDataSet.Tables("Members")
                ' Keys count down from -1: three members get -1, -2 and -3, none of which can
                ' equal a positive stored key. Each member's Income is zeroed as well.
                nMemberKey = -1

                For Each drMember As DataRow In oMyDataSet.Tables("Members").Rows
                    drMember.Item("AppMemberKey") = nMemberKey    ' InitializeByImport
                    nMemberKey -= 1
                    drMember.Item("Income") = 0
                Next

                ' Every income-type choice is cleared, consistent with the emptied IncomeDetails
                ' table.
                For Each drIncome As DataRow In oMyDataSet.Tables("IncomeTypes").Rows
                    drIncome.Item("IsSelected") = False ' InitializeByImport
                Next

                ' Default identity arguments, since the members come from the copied data.
                ' ProgramYear is left at its default of 0, so LoadFromDataSet keeps the year
                ' written into the row above.
                LoadFromDataSet("", "", "", #1/1/1900#, 0)

                bFirePropertyChangedEvent = True
                _bOkToValidate = True
                _bEditMode = True
                _bNeedsToSave = True

                StartValidation()

            Finally
                'Dispose Stuff
                dtMembers = Nothing
                oNewDataSet = Nothing

            End Try

        End Sub

#End Region

#Region "Public Properties"
        Public ReadOnly Property Referrals() As Referrals
            Get
                Return _oReferrals
            End Get
        End Property

        Public ReadOnly Property Members() As Members
            Get
                Return _oMembers
            End Get
        End Property

        Public ReadOnly Property IncomeDetails() As IncomeDetails
            Get
                Return _oIncomeDetails
            End Get
        End Property

        Public ReadOnly Property Notes() As Notes
            Get
                Return _oNotes
            End Get
        End Property

        Public ReadOnly Property Actions() As Actions
            Get
                Return _oActions
            End Get
        End Property

        Public ReadOnly Property Claims() As Claims
            Get
                Return _oClaims
            End Get
        End Property

        Public ReadOnly Property TrashStickers() As TrashStickers
            Get
                Return _oTrashStickers
            End Get
        End Property

        ''' <summary>
        ''' Created on first use with True as its second argument; LoadFromDataSet instead creates
        ''' it with False when it does not exist yet, and otherwise clears SkipCalculation on the
        ''' existing one.
        ''' </summary>
        Public ReadOnly Property Matrix() As Matrix
            Get
                If _oMatrix Is Nothing Then
                    _oMatrix = New Matrix(Me, True)
                End If
                Return _oMatrix
            End Get
        End Property

        Public ReadOnly Property FuelMatrix() As FuelMatrix
            Get
                If _oFuelMatrix Is Nothing Then
                    _oFuelMatrix = New FuelMatrix(Me)
                End If
                Return _oFuelMatrix
            End Get
        End Property

        Public ReadOnly Property PossibleFamilyTypes() As DataView
            Get
                Return _oPossibleFamilyTypes
            End Get
        End Property

        Public ReadOnly Property PossibleRelationshipTypes() As DataView
            Get
                Return _oPossibleRelationshipTypes
            End Get
        End Property

        ''' <summary>
        ''' Reads the users loaded by LoadFromDataSet, so it needs a completed load.
        ''' </summary>
        Public ReadOnly Property Users() As Collection
            Get
                Return Me.oUsers.Users
            End Get
        End Property

        Public ReadOnly Property PossibleAppliedAt() As DataTable
            Get
                Return _oPossibleAppliedAt
            End Get
        End Property


        Public ReadOnly Property PossibleInsuranceTypes() As DataView
            Get
                Return _oPossibleInsuranceTypes
            End Get
        End Property


        Public ReadOnly Property PossibleRaceTypes() As DataView
            Get
                Return _oPossibleRaceTypes
            End Get
        End Property


        Public ReadOnly Property PossibleEthnicityTypes() As DataView
            Get
                Return _oPossibleEthnicityTypes
            End Get
        End Property


        Public ReadOnly Property PossibleGenderTypes() As DataTable
            Get
                Return _oPossiblegenders
            End Get
        End Property

        Public ReadOnly Property PossibleDwellingTypes() As DataView
            Get
                Return _oPossibleDwellingTypes
            End Get
        End Property


        Public ReadOnly Property PossibleReferralTypes() As DataView
            Get
                Return _oPossibleReferralTypes
            End Get
        End Property


        Public ReadOnly Property PossibleOwnershipTypes() As DataView
            Get
                Return _oPossibleOwnershipTypes
            End Get
        End Property


        Public ReadOnly Property PossibleHeatFuelTypes() As DataView
            Get
                Return _opossibleHeatFuelTypes
            End Get
        End Property

        Public ReadOnly Property PossiblePrimaryCoolingTypes() As DataView
            Get
                Return _opossiblePrimaryCoolingTypes
            End Get
        End Property


        Public ReadOnly Property PossibleEAPApplicationStatusTypes() As DataView
            Get
                Return _oPossibleEAPApplicationStatusTypes
            End Get
        End Property

        Public ReadOnly Property PossibleSummerCoolApplicationStatusTypes() As DataView
            Get
                Return _oPossibleSummerCoolApplicationStatusTypes
            End Get
        End Property


        Public ReadOnly Property PossibleSummerFillApplicationStatusTypes() As DataView
            Get
                Return _oPossibleSummerFillAPplicationStatusTypes
            End Get
        End Property


        Public ReadOnly Property PossibleLocalFundApplicationStatusTypes() As DataView
            Get
                Return _oPossibleLocalFundApplicationStatusTypes
            End Get
        End Property

        ''' <summary>
        ''' The agency's county table, which the ZipCode setter and CountyName search.
        ''' </summary>
        Public ReadOnly Property [AgencyCounties]() As DataTable
            Get
                Return _oAgencyCounties.ObjectData
            End Get
        End Property

        Public ReadOnly Property PossibleCIDwellingType() As DataView
            Get
                Return _oPossibleCIDwellingType
            End Get
        End Property

        Public ReadOnly Property PossibleOwnerInfo() As DataView
            Get
                Return _oPossibleOwnerInfo
            End Get
        End Property

        Public ReadOnly Property PossibleEdTypes() As DataView
            Get
                Return _oPossibleEdTypes
            End Get
        End Property

        Public ReadOnly Property PossibleClaimTypes() As DataView
            Get
                Return _oPossibleClaimTypes
            End Get
        End Property

        Public ReadOnly Property PossibleClaimStatus() As DataView
            Get
                Return _oPossibleClaimStatus
            End Get
        End Property

        Public ReadOnly Property PossibleActions() As DataView
            Get
                Return _oPossibleActions
            End Get
        End Property

        Public ReadOnly Property PossibleReferralOptions() As DataView
            Get
                Return _oPossibleReferralOptions
            End Get
        End Property

#End Region


#Region " PROPERTIES (UNMAPPED) "

        Public ReadOnly Property PossibleLanguages() As DataView
            Get
                Return _oPossibleLanguages
            End Get
        End Property

        Public ReadOnly Property Codes() As Codes
            Get
                Return _oCodes
            End Get
        End Property

        Public ReadOnly Property PossibleDenialReasons() As DataTable
            Get
                Return _oPossibleDenialReasons
            End Get
        End Property

        ''' <summary>
        ''' Each count here is a snapshot from the last CalculateCounts, which runs on load and
        ''' whenever the members collection raises CountsNeedUpdated.
        ''' </summary>
        Public ReadOnly Property CountInHouseHold() As Int32
            Get
                Return _nCountInHousehold
            End Get
        End Property

        Public ReadOnly Property CountDisabled() As Int32
            Get
                Return _nCountDisabled
            End Get
        End Property

        Public ReadOnly Property CountNativeAmerican() As Int32
            Get
                Return _nCountNativeAmerican
            End Get
        End Property

        Public ReadOnly Property CountVeterans() As Int32
            Get
                Return _nCountVeterans
            End Get
        End Property

        Public ReadOnly Property CountElderly() As Int32
            Get
                Return _nCountElderly
            End Get
        End Property

        Public ReadOnly Property Count0_2() As Int32
            Get
                Return _nCount0_2
            End Get
        End Property

        Public ReadOnly Property Count3_5() As Int32
            Get
                Return _nCount3_5
            End Get
        End Property

        Public ReadOnly Property Count0_5() As Int32
            Get
                Return _nCount0_5
            End Get
        End Property

        Public ReadOnly Property Count0_18() As Int32
            Get
                Return _nCount0_18
            End Get
        End Property

        ''' <summary>
        ''' ChangesData(False) on these flags means HandlePropertyChanged never sets _bNeedsToSave
        ''' for them.
        ''' </summary>
        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public Property AcknowledgeAllBrokenRules() As Boolean
            Get
                Return _bAcknowledgeAllBrokenRules
            End Get
            Set(ByVal value As Boolean)
                _bAcknowledgeAllBrokenRules = value
            End Set
        End Property

        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property Validating() As Boolean
            Get
                Return _bValidating
            End Get
        End Property

        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property IsOnline() As Boolean
            Get
                Return _bIsOnline
            End Get
        End Property

        ''' <summary>
        ''' Settable so callers can clear or force the unsaved state; it is the same flag that
        ''' HandlePropertyChanged and the save paths maintain.
        ''' </summary>
        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public Property HasChanges() As Boolean
            Get
                Return _bNeedsToSave
            End Get
            Set(ByVal value As Boolean)
                _bNeedsToSave = value
            End Set
        End Property

        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property OkToValidate() As Boolean
            Get
                Return _bOkToValidate
            End Get
        End Property

        ''' <summary>
        ''' Reads the flag column written by the constructors and turned on by the CentralAppStatus
        ''' setter; that setter never turns it off.
        ''' </summary>
        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property HasCentralApp() As Boolean
            Get
                Return CBool(_oMyRow("HasCentralApp"))
            End Get
        End Property

        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property HasEAPApp() As Boolean
            Get
                Return CBool(_oMyRow("HasEAPApp"))
            End Get
        End Property

        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property IsNew() As Boolean
            Get
                Return _bIsNew
            End Get
        End Property

        ''' <summary>
        ''' True when the EAP section is locked by rights or fiscal date, or when edit mode is off:
        ''' a user with edit rights still sees it read-only until SetEditMode becomes True.
        ''' </summary>
        <ChangesData(False), AppType(AppTypes.EAPApp)> _
        Public ReadOnly Property IsEAPReadOnly() As Boolean
            Get
                Return _bIsEAPReadonly Or Not _bEditMode
            End Get
        End Property

        ''' <summary>
        ''' Setting it also calls MarkDirty; the flag itself is kept only in memory.
        ''' </summary>
        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public Property HoHIsEditable() As Boolean
            Get
                Return _bHoHIsEditable
            End Get
            Set(ByVal value As Boolean)
                _bHoHIsEditable = value
                MarkDirty()
            End Set
        End Property

        <ChangesData(False), AppType(AppTypes.CentralApp)> _
        Public ReadOnly Property IsCIReadOnly() As Boolean
            Get
                Return _bIsCIReadonly Or Not _bEditMode
            End Get
        End Property

        ''' <summary>
        ''' And binds tighter than Or, so this reads (both sections locked) Or (edit mode off): in
        ''' edit mode the shared fields stay editable if either section is editable.
        ''' </summary>
        <ChangesData(False), AppType(AppTypes.CentralApp)> _
        Public ReadOnly Property IsSharedReadOnly() As Boolean
            Get
                Return _bIsCIReadonly And _bIsEAPReadonly Or Not _bEditMode
            End Get
        End Property

        ''' <summary>
        ''' Despite its name this is the edit-mode flag itself; setting it also calls MarkDirty.
        ''' </summary>
        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public Property SetEditMode() As Boolean
            Get
                Return _bEditMode
            End Get
            Set(ByVal value As Boolean)
                _bEditMode = value
                MarkDirty()
            End Set
        End Property

        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property NotSetEditMode() As Boolean
            Get
                Return Not _bEditMode
            End Get
        End Property

        ''' <summary>
        ''' Buttons are disabled while a validation run is in progress, on top of the section's
        ''' enabled state.
        ''' </summary>
        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property CanClickSharedButtons() As Boolean
            Get
                Return IsSharedEnabled And Not _bValidating
            End Get
        End Property

        <ChangesData(False), AppType(AppTypes.EAPApp)> _
        Public ReadOnly Property CanClickEAPButtons() As Boolean
            Get
                Return IsEAPEnabled And Not _bValidating
            End Get
        End Property

        <ChangesData(False), AppType(AppTypes.CentralApp)> _
        Public ReadOnly Property CanClickCIButtons() As Boolean
            Get
                Return IsCIEnabled And Not _bValidating
            End Get
        End Property

#Region " SHARED APP ONLY FIELDS (Do not map data) "

        ''' <summary>
        ''' Flags for the three lookups against earlier applications; only ShouldCalcPrevSummerFill
        ''' is read in this class, by GetPreviousSummerFill.
        ''' </summary>
        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public Property ShouldCalcPrevSummerFill() As Boolean
            Get
                Return _bShouldCalcPrevSummerFill
            End Get
            Set(ByVal value As Boolean)
                _bShouldCalcPrevSummerFill = value
            End Set
        End Property

        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public Property ShouldCheckPrevAirCon() As Boolean
            Get
                Return _bShouldCheckPrevAirCon
            End Get
            Set(ByVal value As Boolean)
                _bShouldCheckPrevAirCon = value
            End Set
        End Property

        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public Property ShouldCheckPrevClaimAcctNmbr() As Boolean
            Get
                Return _bShouldCheckPrevClaimAcctNmbr
            End Get
            Set(ByVal value As Boolean)
                _bShouldCheckPrevClaimAcctNmbr = value
            End Set
        End Property

        ''' <summary>
        ''' The Enabled properties negate the ReadOnly ones so bound controls can use them directly.
        ''' </summary>
        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property IsSharedEnabled() As Boolean
            Get
                Return Not IsSharedReadOnly
            End Get
        End Property

        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property IsEAPEnabled() As Boolean
            Get
                Return Not IsEAPReadOnly
            End Get
        End Property

        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property IsCIEnabled() As Boolean
            Get
                Return Not IsCIReadOnly
            End Get
        End Property

        ''' <summary>
        ''' Ignores edit mode: True when at least one section is not locked by rights or fiscal
        ''' date, so the edit button stays available while the form is read-only.
        ''' </summary>
        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property IsEnabledEditButton() As Boolean
            Get
                Return Not (_bIsEAPReadonly And _bIsCIReadonly)
            End Get
        End Property

        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property IsEnabledDeleteButton() As Boolean
            Get
                Return Not (_bIsEAPReadonly And _bIsCIReadonly) _
                    And _
                    ((HasCentralApp And _bCanCIDelete) Or Not HasCentralApp _
                    Or ((HasEAPApp And _bCanEAPDelete) Or Not (HasEAPApp)))
            End Get
        End Property

        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public Property FileName() As String
            Get
                Return _sFileName
            End Get
            Set(ByVal value As String)
                _sFileName = value
            End Set
        End Property

        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public Property HOH() As HOH
            Get
                Return _oHOH
            End Get
            Set(ByVal Value As HOH)
                _oHOH = Value
                MarkDirty()
            End Set
        End Property

        ''' <summary>
        ''' Sum of every member's AnnualIncome, so 0 with no members; IncomeLevel divides it by the
        ''' poverty threshold.
        ''' </summary>
        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property AnnualIncome() As Decimal
            Get
                Dim nAnnualIncome As Decimal = 0
                For Each oMember As Member In _oMembers
                    nAnnualIncome += oMember.AnnualIncome
                Next

                Return nAnnualIncome
            End Get
        End Property

#End Region ' SHARED APP ONLY FIELDS

#End Region ' PROPERTIES (UNMAPPED)

#Region " PROPERTIES (MAPPED) "

        ''' <summary>
        ''' -1 until a server save assigns a key: the import constructor writes -1, and
        ''' LoadFromDataSet makes the column count down from -1 for rows added afterwards.
        ''' </summary>
        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property ApplicationKey() As Int32 ' This would change data
            Get
                Return _oMyRow("ApplicationKey")
            End Get
        End Property
        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property ApplicationKeyDisplay() As String
            Get
                ' A key of 1234 shows as "1234"; the unsaved key -1 shows as an empty string.
                Return IIf(_oMyRow("ApplicationKey") = -1, "", CStr(_oMyRow("ApplicationKey")))
            End Get
        End Property

        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property HasNoMembers() As Boolean
            Get
                ' The pair exists so both states can be bound without a converter.
                Return _oMembers.Count <= 0
            End Get
        End Property

        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property HasNoMembersOpposite() As Boolean
            Get
                Return (_oMembers.Count > 0)
            End Get
        End Property

        ''' <summary>
        ''' Like Address1, Address2 and City, reading a null column writes an empty string back into
        ''' the row, so a read alone changes the row's value.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property HouseNumber() As String ' This changes data
            Get
                If _oMyRow("HouseNmbr") Is DBNull.Value Then
                    _oMyRow("HouseNmbr") = ""
                End If
                Return _oMyRow("HouseNmbr") + ""
            End Get
            Set(ByVal value As String)
                ' SetStringValue stores the value and calls MarkDirty in one step.
                SetStringValue(_oMyRow, "HouseNmbr", value)
            End Set
        End Property
        ''' <summary>
        ''' House number followed by Address1, or by Address2 when Address1 is empty: "12", "" and
        ''' "Apt 3" give "12 Apt 3". Option Strict Off lets the length act as the condition.
        ''' </summary>
        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property Address() As String
            Get
                Dim sAddress As String = ""

                sAddress = HouseNumber
                If Address1.Length Then
                    sAddress &= " " & Address1
                Else
                    sAddress &= " " & Address2
                End If

                Return sAddress
            End Get
        End Property
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property Address1() As String
            Get
                If _oMyRow("Address1") Is DBNull.Value Then
                    _oMyRow("Address1") = ""
                End If
                Return _oMyRow("Address1") + ""
            End Get
            Set(ByVal value As String)
                SetStringValue(_oMyRow, "Address1", value)
            End Set
        End Property
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property Address2() As String ' This changes data
            Get
                If _oMyRow("Address2") Is DBNull.Value Then
                    _oMyRow("Address2") = ""
                End If
                Return _oMyRow("Address2") + ""
            End Get
            Set(ByVal value As String)
                _oMyRow("Address2") = value
                MarkDirty()
            End Set
        End Property
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property City() As String ' This changes data
            Get
                If _oMyRow("City") Is DBNull.Value Then
                    _oMyRow("City") = ""
                End If
                Return _oMyRow("City") + ""
            End Get
            Set(ByVal value As String)
                SetStringValue(_oMyRow, "City", value)
            End Set
        End Property
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property State() As String ' This changes data
            Get
                Return _oMyRow("State") + ""
            End Get
            Set(ByVal value As String)
                _oMyRow("State") = value
                MarkDirty()
            End Set
        End Property
        ''' <summary>
        ''' A zip change drives several other fields: the city always, the county when the zip's
        ''' county belongs to the agency, then the regional adder and a matrix recalculation.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property ZipCode() As String ' This changes data
            Get
                Return _oMyRow("ZipCode") + ""
            End Get
            Set(ByVal value As String)
                Dim oDV As DataView = Nothing
                Try
                    _oMyRow("ZipCode") = value
                    ' ZipInfo supplies the city and county for the code; City is overwritten from
                    ' it every time.
                    Dim oZipData As ZipCodes.ZipData = _oZipCodes.ZipInfo(value)
                    City = oZipData.City
                    oDV = New DataView(_oAgencyCounties.ObjectData)
                    oDV.RowFilter = "CountyKey = " & oZipData.CountyKey.ToString()
                    ' The county is taken only when it is one of the agency's counties; otherwise
                    ' the previous county stays.
                    If oDV.Count > 0 Then
                        County = oZipData.CountyKey
                    End If
                    ' Runs after the county step; the matrix is then recalculated from the updated
                    ' row.
                    SetCountyRegionalDifferenceAdder()
                    Matrix.RecalcMatrix()
                    MarkDirty()
                Finally
                    ' The filtered view is disposed even when the lookup or recalculation throws.
                    If oDV IsNot Nothing Then
                        oDV.Dispose()
                        oDV = Nothing
                    End If
                End Try
            End Set
        End Property
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property Zip4() As String ' This changes data
            Get
                Return _oMyRow("Zip4") + ""
            End Get
            Set(ByVal value As String)
                _oMyRow("Zip4") = value
                MarkDirty()
            End Set
        End Property
        ''' <summary>
        ''' Null reads as 0 and is written back. The validator is told of a change only when it
        ''' exists; during loading it is still Nothing.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property County() As Int32
            Get
                If _oMyRow("CountyKey") Is DBNull.Value Then
                    _oMyRow("CountyKey") = 0
                End If
                Return _oMyRow("CountyKey")
            End Get
            Set(ByVal value As Int32)
                _oMyRow("CountyKey") = value
                MarkDirty()
                If Not _oValidator Is Nothing Then _oValidator.CountyChanged()
            End Set
        End Property

        ''' <summary>
        ''' Static locals in an instance member keep their values per object between calls. The name
        ''' is looked up by primary key only when _nCounty differs from the last key found; when the
        ''' key is missing from the table, the name from the previous successful lookup is returned.
        ''' Assigning to CountyName sets the return value.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property CountyName() As String ' This changes data
            Get
                Static nPreviousCounty As Int32 = 0
                Static sCountyName As String = ""
                Dim oDT As DataTable = _oAgencyCounties.ObjectData
                Dim aFindKeyArray(0) As Object

                Try
                    If Not nPreviousCounty = _nCounty Then
                        aFindKeyArray(0) = _nCounty
                        Dim oFoundRow As DataRow = oDT.Rows.Find(aFindKeyArray)
                        If Not oFoundRow Is Nothing Then
                            nPreviousCounty = _nCounty
                            sCountyName = oFoundRow.Item("CountyName") + ""
                        End If
                    End If
                    CountyName = sCountyName
                Finally
                    oDT = Nothing
                End Try
            End Get
        End Property

        ''' <summary>
        ''' Loads the counties file named by the CountiesData setting on every call and writes
        ''' MatrixAdder from the first row for _nCounty, or the user's adder when no row matches.
        ''' When _nCounty is 0, which equals the starting cached key, nothing is written and the
        ''' adder keeps its value.
        ''' </summary>
        Public Sub SetCountyRegionalDifferenceAdder()
            Static nPreviousCounty As Int32 = 0
            Static nRegionalDifferenceAdder As Decimal = 0
            Dim oDT As DataTable = GetDT(AppPath & CStr(oUser.ApplicationSettings("CountiesData")), "")
            Dim aFindKeyArray(0) As Object

            Try
                If Not nPreviousCounty = _nCounty Then
                    aFindKeyArray(0) = _nCounty
                    Dim oFoundRows() As DataRow = oDT.Select("CountyKey = " & _nCounty.ToString())
                    If oFoundRows.Length > 0 Then
                        _oMyRow("MatrixAdder") = oFoundRows(0).Item("RegionalDifferenceAdder")
                    Else
                        _oMyRow("MatrixAdder") = oUser.MatrixAdder
                    End If
                End If
            Finally
                oDT = Nothing
            End Try
        End Sub

        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property Township() As String ' This changes data
            Get
                Return _oMyRow("Township") + ""
            End Get
            Set(ByVal value As String)
                _oMyRow("Township") = value
                MarkDirty()
            End Set
        End Property
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property PhoneArea() As String ' This changes data
            Get
                Return _oMyRow("PhoneArea") + ""
            End Get
            Set(ByVal value As String)
                _oMyRow("PhoneArea") = value
                MarkDirty()
            End Set
        End Property
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property PhoneNumber() As String ' This changes data
            Get
                If _oMyRow("PhoneNmbr") Is DBNull.Value Then
                    _oMyRow("PhoneNmbr") += _oMyRow("PhoneNmbr") + ""
                End If
                Return PhoneArea + _oMyRow("PhoneNmbr")
            End Get
            Set(ByVal value As String)
                ' The last seven characters become the number and any before them the area code:
                ' "1234567890" gives area "123" and number "4567890", while "45678" gives an empty
                ' area. Punctuation is not stripped here, unlike SMSPhoneNumber.
                Dim nLength As Integer = value.Length
                If nLength > 7 Then
                    PhoneArea = value.Substring(0, nLength - 7)
                    _oMyRow("PhoneNmbr") = value.Substring(nLength - 7)
                Else
                    PhoneArea = ""
                    _oMyRow("PhoneNmbr") = value
                End If
                MarkDirty()
            End Set
        End Property
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property PhoneDesc() As String ' This changes data
            Get
                Return _oMyRow("PhoneDesc") + ""
            End Get
            Set(ByVal value As String)
                _oMyRow("PhoneDesc") = value
                MarkDirty()
            End Set
        End Property

        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property OptInSMS() As Boolean ' This changes data
            Get
                ' A null column reads as False without being written back, as does OptInEmail.
                Return IIf(IsDBNull(_oMyRow("OptInSMS")), False, _oMyRow("OptInSMS"))
            End Get
            Set(ByVal value As Boolean)
                _oMyRow("OptInSMS") = value
                MarkDirty()
            End Set
        End Property

        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property OptInEmail() As Boolean
            Get
                Return IIf(IsDBNull(_oMyRow("OptInEmail")), False, _oMyRow("OptInEmail"))
            End Get
            Set(ByVal value As Boolean)
                _oMyRow("OptInEmail") = value
                MarkDirty()
            End Set
        End Property

        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property SMSPhoneNumber() As String ' This changes data
            Get
                ' A null number reads as an empty string; a null area code returns the number
                ' alone.
                If IsDBNull(_oMyRow("SMSNmbr")) Then
                    Return ""
                End If
                If IsDBNull(_oMyRow("SMSAreaCode")) Then
                    Return CStr(_oMyRow("SMSNmbr"))
                End If
                Return _oMyRow("SMSAreaCode") + _oMyRow("SMSNmbr")
            End Get
            Set(ByVal value As String)
                ' Punctuation is stripped before the split, so "(123) 456-7890" becomes
                ' "1234567890", stored as area "123" and number "4567890".
                value = value.Replace("(", "")
                value = value.Replace(")", "")
                value = value.Replace("-", "")
                value = value.Replace(" ", "")
                Dim nLength As Integer = value.Length
                If nLength > 7 Then
                    _oMyRow("SMSAreaCode") = value.Substring(0, nLength - 7)
                    _oMyRow("SMSNmbr") = value.Substring(nLength - 7)
                Else
                    _oMyRow("SMSAreaCode") = ""
                    _oMyRow("SMSNmbr") = value
                End If
            End Set
        End Property
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property NotificationEmail() As String ' This changes data
            Get
                ' Null reads as an empty string and SMSCarrierKey null reads as -1, neither
                ' written back.
                Return IIf(IsDBNull(_oMyRow("NotificationEmailAddress")), "", _oMyRow("NotificationEmailAddress"))
            End Get
            Set(ByVal value As String)
                _oMyRow("NotificationEmailAddress") = value
                MarkDirty()
            End Set
        End Property
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property SMSCarrierKey() As Int32 ' This changes data
            Get
                Return IIf(IsDBNull(_oMyRow("SMSCarrierKey")), -1, _oMyRow("SMSCarrierKey"))
            End Get
            Set(ByVal value As Int32)
                _oMyRow("SMSCarrierKey") = value
                MarkDirty()
            End Set
        End Property
        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property MobileCarriers() As DataTable
            Get
                Return oMyDataSet.Tables("MobileCarriers")
            End Get
        End Property

        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property CongressionalDistrict() As Int32 ' This changes data
            Get
                ' Null reads as 0 and is written back into the row, as with the code-key columns
                ' below.
                If _oMyRow("CongressionalDistrict") Is DBNull.Value Then
                    _oMyRow("CongressionalDistrict") = 0
                End If
                Return _oMyRow("CongressionalDistrict")
            End Get
            Set(ByVal value As Int32)
                _oMyRow("CongressionalDistrict") = value
                MarkDirty()
            End Set
        End Property

        ''' <summary>
        ''' Stores the value, validates the dwelling type, recalculates the matrix and then marks
        ''' dirty; the validator call needs a completed load.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property DwellingType() As Int32 ' This changes data
            Get
                If _oMyRow("DwellingCK") Is DBNull.Value Then
                    _oMyRow("DwellingCK") = 0
                End If
                Return _oMyRow("DwellingCK")
            End Get
            Set(ByVal value As Int32)
                _oMyRow("DwellingCK") = value
                _oValidator.ValidateDwellingType()

                Matrix.RecalcMatrix()
                MarkDirty()
            End Set
        End Property
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property OwnershipType() As Int32 ' This changes data
            Get
                If _oMyRow("OwnershipCK") Is DBNull.Value Then
                    _oMyRow("OwnershipCK") = 0
                End If
                Return _oMyRow("OwnershipCK")
            End Get
            Set(ByVal value As Int32)
                ' Marks dirty before recalculating, the reverse of DwellingType; no validator call
                ' here.
                _oMyRow("OwnershipCK") = value
                MarkDirty()
                Matrix.RecalcMatrix()
            End Set
        End Property

        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property Subsidized() As Boolean ' This changes data
            Get
                If _oMyRow("Subsidized") Is DBNull.Value Then
                    _oMyRow("Subsidized") = False
                End If
                Return CBool(_oMyRow("Subsidized"))
            End Get
            Set(ByVal value As Boolean)
                ' The matrix is recalculated before the subsidized and crisis-amount checks run.
                _oMyRow("Subsidized") = value
                MarkDirty()
                Matrix.RecalcMatrix()
                Validator.ValidateSubsidized()
                Validator.ValidateCrisisAmount()
            End Set
        End Property

        ''' <summary>
        ''' BasicBenefit reads this column: from program year 2011 on, heat included makes the basic
        ''' benefit 0.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property HeatIncludedInRent() As Boolean ' This changes data
            Get
                If _oMyRow("HeatIncluded") Is DBNull.Value Then
                    _oMyRow("HeatIncluded") = False
                End If
                Return CBool(_oMyRow("HeatIncluded"))
            End Get
            Set(ByVal value As Boolean)
                _oMyRow("HeatIncluded") = value
                MarkDirty()
                Matrix.RecalcMatrix()
                Validator.ValidateHeatIncl()
            End Set
        End Property
        ''' <summary>
        ''' True only when both the heat-included and subsidized flags are set.
        ''' </summary>
        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property SubsidizedHeatIncluded() As Boolean
            Get
                Return HeatIncludedInRent And Subsidized
            End Get
        End Property

        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property ElectricIncludedInRent() As Boolean ' This changes data
            Get
                If _oMyRow("ElectricIncluded") Is DBNull.Value Then
                    _oMyRow("ElectricIncluded") = False
                End If
                Return CBool(_oMyRow("ElectricIncluded"))
            End Get
            Set(ByVal value As Boolean)
                ' Same pattern as heat included, with the electric-included check.
                _oMyRow("ElectricIncluded") = value
                MarkDirty()
                Matrix.RecalcMatrix()
                Validator.ValidateElecIncl()
            End Set
        End Property

        ' heat source inoperable checkbox
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property HeatFuelType() As Int32 ' This changes data
            Get
                If _oMyRow("HeatFuelCK") Is DBNull.Value Then
                    _oMyRow("HeatFuelCK") = 0
                End If
                Return _oMyRow("HeatFuelCK")
            End Get
            Set(ByVal value As Int32)
                ' Stores the fuel type, reruns the inoperable and primary heat-source checks, then
                ' recalculates the matrix.
                _oMyRow("HeatFuelCK") = value
                MarkDirty()
                _oValidator.ValidateInoperableHeatSource()
                _oValidator.ValidatePrimaryHeatSource()
                Matrix.RecalcMatrix()
            End Set
        End Property

        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property IsHeatSourceOperable() As Boolean ' This changes data
            Get
                ' Unlike the other flags, a null operable flag defaults to True, and that default
                ' is written back.
                If _oMyRow("HeatSourceisOperable") Is DBNull.Value Then
                    _oMyRow("HeatSourceisOperable") = True 'set to True
                End If
                Return CBool(_oMyRow("HeatSourceisOperable"))
            End Get
            Set(ByVal value As Boolean)
                _oMyRow("HeatSourceisOperable") = value
                MarkDirty()
                _oValidator.ValidateInoperableHeatSource()
            End Set
        End Property

        ''' <summary>
        ''' Only stored and marked dirty; neither the validator nor the matrix is invoked.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property SecondaryHeatFuelType() As Int32 ' This changes data
            Get
                If IsDBNull(_oMyRow("SecondaryHeatCK")) Then
                    _oMyRow("SecondaryHeatCK") = 0
                End If
                Return CInt(_oMyRow("SecondaryHeatCK"))
            End Get
            Set(ByVal value As Int32)
                _oMyRow("SecondaryHeatCK") = value
                MarkDirty()
            End Set
        End Property
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property PrimaryCoolingType() As Int32 ' This changes data
            Get
                If IsDBNull(_oMyRow("CoolingSourceKey")) Then
                    _oMyRow("CoolingSourceKey") = 0
                End If
                Return CInt(_oMyRow("CoolingSourceKey"))
            End Get
            Set(ByVal value As Int32)
                _oMyRow("CoolingSourceKey") = value
                MarkDirty()
            End Set
        End Property
        ''' <summary>
        ''' Holds one of the PossibleAppliedAt codes MAIL, HOME, OFFC or the blank entry; the
        ''' creating constructors start at the blank code.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property AppliedAt() As String ' This changes data
            Get
                Return _oMyRow("AppliedAt") + ""
            End Get
            Set(ByVal value As String)
                SetStringValue(_oMyRow, "AppliedAt", value)
            End Set
        End Property

#End Region ' PROPERTIES (MAPPED)


#Region " Constants "

#End Region

#Region " Enumerations "

#End Region

#Region " Events "

#End Region

#Region " Public Properties "

        ''' <summary>
        ''' The Boolean properties in this block write False into a null column on their first read.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property NoMail() As Boolean
            Get
                If _oMyRow.Item("NoMail") Is DBNull.Value Then _oMyRow.Item("NoMail") = False
                Return CType(_oMyRow.Item("NoMail"), Boolean)
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow.Item("NoMail") = Value
                MarkDirty()
            End Set
        End Property
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property HoosierRX() As Boolean
            Get
                If _oMyRow.Item("HoosierRX") Is DBNull.Value Then _oMyRow.Item("HoosierRX") = False
                Return CType(_oMyRow.Item("HoosierRX"), Boolean)
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow.Item("HoosierRX") = Value
                MarkDirty()
            End Set
        End Property
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property LifeLineLinkup() As Boolean
            Get
                If _oMyRow.Item("LifeLineLinkup") Is DBNull.Value Then _oMyRow.Item("LifeLineLinkup") = False
                Return CType(_oMyRow.Item("LifeLineLinkup"), Boolean)
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow.Item("LifeLineLinkup") = Value
                MarkDirty()
            End Set
        End Property

        ''' <summary>
        ''' Concatenating "" gives a String result for the text columns in this block; the setters
        ''' store the value and mark dirty.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property Interviewer() As String
            Get
                Return CType(_oMyRow.Item("Interviewer") + "", String)
            End Get
            Set(ByVal Value As String)
                _oMyRow.Item("Interviewer") = Value
                MarkDirty()
            End Set
        End Property
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property SignedBy() As String
            Get
                Return CType(_oMyRow.Item("SignedBy") + "", String)
            End Get
            Set(ByVal Value As String)
                _oMyRow.Item("SignedBy") = Value
                MarkDirty()
            End Set
        End Property
        ''' <summary>
        ''' Code key of the signer's relationship; both creating constructors set it to the key of
        ''' the Self relationship.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property HOHRelationShipToSigner() As Integer
            Get
                If _oMyRow.Item("SignRelatCK") Is DBNull.Value Then _oMyRow.Item("SignRelatCK") = 0
                Return CType(_oMyRow.Item("SignRelatCK"), Integer)
            End Get
            Set(ByVal Value As Integer)
                _oMyRow.Item("SignRelatCK") = Value
                MarkDirty()
            End Set
        End Property

        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property IntakeLocationDescription() As String
            Get
                Return CType(_oMyRow.Item("IntakeLocationDescription") + "", String)
            End Get
            Set(ByVal Value As String)
                _oMyRow.Item("IntakeLocationDescription") = Value
                MarkDirty()
            End Set
        End Property
        ''' <summary>
        ''' The first read of a null date stores today's date.
        ''' </summary>
        <AppType(AppTypes.SharedApp), ChangesData(True)> _
        Public Property ApplicationDate() As Date
            Get
                If _oMyRow.Item("dteApplication") Is DBNull.Value Then _oMyRow.Item("dteApplication") = Date.Today
                Return CType(_oMyRow.Item("dteApplication"), Date)
            End Get
            Set(ByVal Value As Date)
                ' Besides the validator notice, the date selects the poverty guideline in
                ' IncomeLevel, the fiscal-start lock test in LoadFromDataSet and the year computed
                ' for a missing ProgramYear column.
                _oMyRow.Item("dteApplication") = Value
                MarkDirty()
                If Not _oValidator Is Nothing Then _oValidator.ApplicationDateChanged()
            End Set
        End Property
        <AppType(AppTypes.SharedApp), ChangesData(False)> _
        Public ReadOnly Property ApplicationDateFormatted() As String
            Get
                Dim sDateFormatted As String
                ' Standard format "d", the current culture's short date pattern.
                sDateFormatted = ApplicationDate.ToString("d")
                Return sDateFormatted
            End Get
        End Property
        <AppType(AppTypes.SharedApp), ChangesData(True)> _
        Public Property FamilyType() As Integer
            Get
                If _oMyRow.Item("FamilyTypeCK") Is DBNull.Value Then _oMyRow.Item("FamilyTypeCK") = 0
                Return CType(_oMyRow.Item("FamilyTypeCK"), Integer)
            End Get
            Set(ByVal Value As Integer)
                _oMyRow.Item("FamilyTypeCK") = Value
                MarkDirty()
            End Set
        End Property
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property Migrant() As Boolean
            Get
                If _oMyRow.Item("Migrant") Is DBNull.Value Then _oMyRow.Item("Migrant") = False
                Return CType(_oMyRow.Item("Migrant"), Boolean)
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow.Item("Migrant") = Value
                MarkDirty()
            End Set
        End Property
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property SeasonalFarmer() As Boolean
            Get
                If _oMyRow.Item("SeasonalFarmer") Is DBNull.Value Then _oMyRow.Item("SeasonalFarmer") = False
                Return CType(_oMyRow.Item("SeasonalFarmer"), Boolean)
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow.Item("SeasonalFarmer") = Value
                MarkDirty()
            End Set
        End Property
        <AppType(AppTypes.SharedApp), ChangesData(True)> _
        Public Property Farmer() As Boolean
            Get
                If _oMyRow.Item("Farmer") Is DBNull.Value Then _oMyRow.Item("Farmer") = False
                Return CType(_oMyRow.Item("Farmer"), Boolean)
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow.Item("Farmer") = Value
                MarkDirty()
            End Set
        End Property
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
Public Property FoodStamps() As Boolean
            Get
                If _oMyRow.Item("FoodStamps") Is DBNull.Value Then _oMyRow.Item("FoodStamps") = False
                Return CType(_oMyRow.Item("FoodStamps"), Boolean)
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow.Item("FoodStamps") = Value
                MarkDirty()
            End Set
        End Property

        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property LocationKey() As Integer
            Get
                If _oMyRow.Item("LocationKey") Is DBNull.Value Then _oMyRow.Item("LocationKey") = 0
                Return CType(_oMyRow.Item("LocationKey"), Integer)
            End Get
            Set(ByVal Value As Integer)
                _oMyRow.Item("LocationKey") = Value
                MarkDirty()
            End Set
        End Property
        ''' <summary>
        ''' Read-only text column; nothing in this class writes it.
        ''' </summary>
        <AppType(AppTypes.SharedApp), ChangesData(False)> _
        Public ReadOnly Property IncomeTypesString() As String
            Get
                Return CType(_oMyRow.Item("IncomeTypesString") + "", String)
            End Get
        End Property
        <AppType(AppTypes.SharedApp), ChangesData(True)> _
        Public Property UserKey() As Integer
            Get
                If _oMyRow.Item("UserKey") Is DBNull.Value Then _oMyRow.Item("UserKey") = 0
                Return CType(_oMyRow.Item("UserKey"), Integer)
            End Get
            Set(ByVal Value As Integer)
                _oMyRow.Item("UserKey") = Value
            End Set
        End Property
        <AppType(AppTypes.SharedApp), ChangesData(True)> _
        Public Property RemoteLocation() As String
            Get
                Return CType(_oMyRow.Item("LocationDesc") + "", String)
            End Get
            Set(ByVal Value As String)
                _oMyRow.Item("LocationDesc") = Value
            End Set
        End Property


        ''' <summary>
        ''' No null check: the constructors and SetCountyRegionalDifferenceAdder write this column.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property MatrixAdder() As Decimal
            Get
                Return CType(_oMyRow.Item("MatrixAdder"), Decimal)
            End Get
            Set(ByVal Value As Decimal)
                _oMyRow.Item("MatrixAdder") = Value
            End Set
        End Property
        ''' <summary>
        ''' Amount per matrix point, set by SetMatrixDollarsPt; BasicBenefit multiplies it by
        ''' MatrixPoints.
        ''' </summary>
        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public Property MatrixAmountPer() As Decimal
            Get
                Return CType(_oMyRow.Item("MatrixAmountPer"), Decimal)
            End Get
            Set(ByVal Value As Decimal)
                _oMyRow.Item("MatrixAmountPer") = Value
            End Set
        End Property
        ''' <summary>
        ''' AmountPer times points, or 0 when heat is included and the program year is 2011 or
        ''' later: AmountPer 10 and 25 points give 250, but with heat included in a 2011 year the
        ''' result is 0.
        ''' </summary>
        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property BasicBenefit() As Double
            Get
                'Heat Included check
                Return CType(IIf(_oMyRow.Item("HeatIncluded") = True AndAlso _oMyRow.Item("ProgramYear") >= 2011, 0, _oMyRow.Item("MatrixAmountPer") * _oMyRow.Item("MatrixPoints")), Double)
            End Get
        End Property
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property ElectricAdder() As Decimal
            Get
                Return CType(_oMyRow.Item("ElectricAdder"), Decimal)
            End Get
            Set(ByVal Value As Decimal)
                _oMyRow.Item("ElectricAdder") = Value
            End Set
        End Property
        ''' <summary>
        ''' Regular plus crisis benefit less the heating and electric claims: 300 regular plus 100
        ''' crisis with 150 claimed leaves 250.
        ''' </summary>
        <AppType(AppTypes.SharedApp), ChangesData(False)> _
        Public ReadOnly Property BenefitRemaining() As Decimal
            Get
                ' Claims must already be loaded; the property reads the collection without a
                ' check.
                Return Me.BenefitEAP - Me.Claims.CurrentHeatingElectricAmountOnClaims
            End Get
        End Property
        <AppType(AppTypes.SharedApp), ChangesData(False)> _
        Public ReadOnly Property TotalClaimsIncludingTax() As Decimal
            Get
                Return Me.Claims.TotalClaimsIncludingTax
            End Get
        End Property
        ''' <summary>
        ''' Percent of poverty: threshold = (household size - 1) x per-person amount + family
        ''' amount. For 3 people, 4000 per person and 10000 per family the threshold is 18000; an
        ''' income of 13500.50 rounds (to even) to 13500, giving 75.00. A zero threshold leaves 0.
        ''' The guideline is chosen by ApplicationDate.
        ''' </summary>
        <AppType(AppTypes.SharedApp), ChangesData(False)> _
        Public ReadOnly Property IncomeLevel() As Decimal
            Get
                Dim dResult, dPoverty As Decimal
                Dim oDetail As SyraBex.PovDetail

                dResult = 0
                If _oPovGuide Is Nothing Then
                    _oPovGuide = New SyraBex.PovGuidelines
                End If
                Try
                    oDetail = _oPovGuide.GetItem(Me.ApplicationDate)
                    If Not oDetail Is Nothing Then
                        '((# of household members - 1) * Additional Per Person Amount) + Federal Poverty Level Per Family Amount = Poverty Threshold

                        dPoverty = (Me.CountInHouseHold - 1) * (oDetail.PerPerson) + oDetail.Amount

                        If dPoverty <> 0 Then
                            ' (Rounded Annual Countable Income / Rounded Poverty Threshold) x 100
                            dResult = (Math.Round(Me.AnnualIncome) / Math.Round(dPoverty)) * 100D
                        End If
                    End If
                    ' Stored for the mismatch details built by SaveEAPApp.
                    _nLastPovertyPerFamilyAmount = oDetail.Amount
                    _nLastPovertyPerPersonAmount = oDetail.PerPerson
                    IncomeLevel = Math.Round(dResult, 2)
                Finally
                    oDetail = Nothing

                End Try
            End Get
        End Property
        ''' <summary>
        ''' Bands the rounded IncomeLevel by program year: 75.00 gives "Up to 75%" outside 2012 and
        ''' "51% - 100%" in 2012, while 75.01 gives "76% - 100%" outside 2012.
        ''' </summary>
        <ChangesData(False), AppType(AppTypes.SharedApp)> _
Public ReadOnly Property IncomeLevelDisplay() As String
            Get
                Dim sRet As String
                Dim dValue As Decimal = IncomeLevel
                ' Reads _ProgramYear, the copy taken at load, rather than the row's column.
                If _ProgramYear = 2012 Then
                    Select Case dValue
                        Case Is <= 50
                            sRet = "Up to 50%"
                        Case Is <= 100
                            sRet = "51% - 100%"
                        Case Is <= 150
                            sRet = "101% - 150%"
                        Case Else
                            sRet = "151% and Over"
                    End Select
                Else
                    Select Case dValue
                        Case Is <= 75
                            sRet = "Up to 75%"
                        Case Is <= 100
                            sRet = "76% - 100%"
                        Case Is <= 125
                            sRet = "101% - 125%"
                        Case Is <= 150
                            sRet = "126% - 150%"
                        Case Else
                            sRet = "151% and Over"
                    End Select
                End If
                Return sRet
            End Get
        End Property
        ''' <summary>
        ''' Reports whether the application was opened from a local file.
        ''' </summary>
        Public ReadOnly Property IsSavedLocal() As Boolean
            Get
                Return _bIsSavedLocal
            End Get
        End Property
        <AppType(AppTypes.SharedApp), ChangesData(True)> _
Public Property CaseManagement() As Boolean
            Get
                If _oMyRow.Item("CaseManagement") Is DBNull.Value Then _oMyRow.Item("CaseManagement") = False
                Return CType(_oMyRow.Item("CaseManagement"), Boolean)
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow.Item("CaseManagement") = Value
                MarkDirty()
            End Set
        End Property

        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property EmergencyShelter() As Boolean
            Get
                If _oMyRow.Item("EmergencyShelter") Is DBNull.Value Then _oMyRow.Item("EmergencyShelter") = False
                Return CType(_oMyRow.Item("EmergencyShelter"), Boolean)
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow.Item("EmergencyShelter") = Value
                MarkDirty()
            End Set
        End Property
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property ChildScholarshipprogram() As Boolean
            Get
                If _oMyRow.Item("ChildScholarshipprogram") Is DBNull.Value Then _oMyRow.Item("ChildScholarshipprogram") = False
                Return CType(_oMyRow.Item("ChildScholarshipprogram"), Boolean)
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow.Item("ChildScholarshipprogram") = Value
                MarkDirty()
            End Set
        End Property
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property Safetynet() As Boolean
            Get
                If _oMyRow.Item("Safetynet") Is DBNull.Value Then _oMyRow.Item("Safetynet") = False
                Return CType(_oMyRow.Item("Safetynet"), Boolean)
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow.Item("Safetynet") = Value
                MarkDirty()
            End Set
        End Property

        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property CCDF() As Boolean
            Get
                If _oMyRow.Item("CCDF") Is DBNull.Value Then _oMyRow.Item("CCDF") = False
                Return CType(_oMyRow.Item("CCDF"), Boolean)
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow.Item("CCDF") = Value
                MarkDirty()
            End Set
        End Property
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property Section8() As Boolean
            Get
                If _oMyRow.Item("Section8") Is DBNull.Value Then _oMyRow.Item("Section8") = False
                Return CType(_oMyRow.Item("Section8"), Boolean)
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow.Item("Section8") = Value
                MarkDirty()
            End Set
        End Property
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property WIC() As Boolean
            Get
                If _oMyRow.Item("WIC") Is DBNull.Value Then _oMyRow.Item("WIC") = False
                Return CType(_oMyRow.Item("WIC"), Boolean)
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow.Item("WIC") = Value
                MarkDirty()
            End Set
        End Property

        <ChangesData(True), AppType(AppTypes.SharedApp)> _
           Public Property SalvationArmy() As Boolean
            Get
                If _oMyRow.Item("SalvationArmy") Is DBNull.Value Then _oMyRow.Item("SalvationArmy") = False
                Return CType(_oMyRow.Item("SalvationArmy"), Boolean)
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow.Item("SalvationArmy") = Value
                MarkDirty()
            End Set
        End Property

        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property EF_SP() As Boolean
            Get
                If _oMyRow.Item("EF_SP") Is DBNull.Value Then
                    _oMyRow.Item("EF_SP") = False
                End If
                Return CType(_oMyRow.Item("EF_SP"), Boolean)
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow.Item("EF_SP") = Value
                MarkDirty()
            End Set
        End Property
        ''' <summary>
        ''' Null reads as an empty string and is written back.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
Public Property UtilityProviders() As String
            Get
                If _oMyRow.Item("UtilityProviders") Is DBNull.Value Then
                    _oMyRow("UtilityProviders") = ""
                End If
                Return CType(_oMyRow.Item("UtilityProviders"), String)
            End Get
            Set(ByVal value As String)
                _oMyRow.Item("UtilityProviders") = value
                MarkDirty()
            End Set
        End Property
        ''' <summary>
        ''' Reading stores 0 into a null column.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property VendorSponsoredProgramKey() As Integer
            Get
                If _oMyRow.Item("VendorSponsoredProgramKey") Is DBNull.Value Then _oMyRow.Item("VendorSponsoredProgramKey") = 0
                Return CType(_oMyRow.Item("VendorSponsoredProgramKey"), Integer)
            End Get
            Set(ByVal Value As Integer)
                _oMyRow.Item("VendorSponsoredProgramKey") = Value
                MarkDirty()
            End Set
        End Property
        ''' <summary>
        ''' The installation-year and year-built properties write 0 into a null column on read and
        ''' mark dirty on write.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property HeatSourceInstallationyear() As Integer
            Get
                If _oMyRow.Item("HeatSourceInstallationyear") Is DBNull.Value Then _oMyRow.Item("HeatSourceInstallationyear") = 0
                Return CType(_oMyRow.Item("HeatSourceInstallationyear"), Integer)
            End Get
            Set(ByVal Value As Integer)
                _oMyRow.Item("HeatSourceInstallationyear") = Value
                If _bOkToValidate Then
                End If
                MarkDirty()
            End Set
        End Property
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property WaterHeaterInstallationyear() As Integer
            Get
                If _oMyRow.Item("WaterHeaterInstallationYear") Is DBNull.Value Then _oMyRow.Item("WaterHeaterInstallationYear") = 0
                Return CType(_oMyRow.Item("WaterHeaterInstallationYear"), Integer)
            End Get
            Set(ByVal Value As Integer)
                _oMyRow.Item("WaterHeaterInstallationYear") = Value
                If _bOkToValidate Then
                End If

                MarkDirty()
            End Set
        End Property
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property YearDwellingBuilt() As Integer
            Get
                If _oMyRow.Item("YearBuilt") Is DBNull.Value Then _oMyRow.Item("YearBuilt") = 0
                Return CType(_oMyRow.Item("YearBuilt"), Integer)
            End Get
            Set(ByVal Value As Integer)
                _oMyRow.Item("YearBuilt") = Value
                If _bOkToValidate Then
                End If
                MarkDirty()
            End Set
        End Property

        ''' <summary>
        ''' Null reads as -1 without write-back. The setter also refreshes HasVendorSponsoredProgram
        ''' for the new vendor.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.EAPApp)> _
        Public Property ElectricEAPVendorKey() As Integer
            Get
                If _oMyRow.Item("ElectricEAPVendorKey") Is DBNull.Value Then Return -1
                Return Convert.ToInt32(_oMyRow.Item("ElectricEAPVendorKey"))
            End Get
            Set(ByVal Value As Integer)
                _oMyRow.Item("ElectricEAPVendorKey") = Value
                UpdateHasVendorSponsored(Value)
                MarkDirty()
            End Set
        End Property
        ''' <summary>
        ''' Filters the sponsored programs by vendor key and the row's program year. Each matching
        ''' row overwrites the flag, so the last row of the view decides: rows with remaining
        ''' participation 5 and then 0 leave it False. No matching row gives False.
        ''' </summary>
        Private Sub UpdateHasVendorSponsored(ByVal EAPVendorKey As Integer)
            Dim orv As DataView
            orv = New DataView(_oAgencyVendorSponsoredPrograms.ObjectData)
            With orv
                .RowFilter = "EAPVendorKey = " & EAPVendorKey.ToString() & " AND ProgramYear = " & Me.ProgramYear.ToString()
                If .Count > 0 Then
                    For Each rv As DataRowView In orv
                        'Only if the remaining participation value is greater than zero should the program participation indicator be set to true.
                        If rv("RemainingParticipation") > 0 Then
                            Me.HasVendorSponsoredProgram = True
                        Else
                            Me.HasVendorSponsoredProgram = False
                        End If
                    Next
                Else
                    'Does not have vendor sponsored program
                    Me.HasVendorSponsoredProgram = False
                End If
            End With
        End Sub
        ''' <summary>
        ''' Private setter: only UpdateHasVendorSponsored changes it.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.EAPApp)> _
        Public Property HasVendorSponsoredProgram() As Boolean
            Get
                Return _HasVendorSponsoredProgram
            End Get
            Private Set(ByVal value As Boolean)
                _HasVendorSponsoredProgram = value
            End Set
        End Property
        ''' <summary>
        ''' The sponsored-program option is available only when the EAP section is editable and the
        ''' vendor has a sponsored program with participation left.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.EAPApp)> _
        Public ReadOnly Property CFLEnabled() As Boolean
            Get
                Return IsEAPEnabled And HasVendorSponsoredProgram
            End Get
        End Property

        ''' <summary>
        ''' Null reads as -1 without write-back; unlike the electric vendor, no sponsored-program
        ''' refresh follows a change.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.EAPApp)> _
        Public Property HeatEAPVendorKey() As Integer
            Get
                If _oMyRow.Item("HeatEAPVendorKey") Is DBNull.Value Then Return -1
                Return Convert.ToInt32(_oMyRow.Item("HeatEAPVendorKey"))
            End Get
            Set(ByVal Value As Integer)
                _oMyRow.Item("HeatEAPVendorKey") = Value
                MarkDirty()
            End Set
        End Property

        ''' <summary>
        ''' A null column reads as an empty string without being written back.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.EAPApp)> _
        Public Property ElectricAccountNumber() As String
            Get
                ' A null column reads as an empty string without being written back.
                If _oMyRow.Item("ElectricAccountNumber") Is DBNull.Value Then Return ""
                Return CType(_oMyRow.Item("ElectricAccountNumber"), String)
            End Get
            Set(ByVal Value As String)
                _oMyRow.Item("ElectricAccountNumber") = Value
                MarkDirty()
            End Set
        End Property

        <ChangesData(True), AppType(AppTypes.EAPApp)> _
        Public Property HeatAccountNumber() As String
            Get
                If _oMyRow.Item("HeatAccountNumber") Is DBNull.Value Then Return ""
                Return CType(_oMyRow.Item("HeatAccountNumber"), String)
            End Get
            Set(ByVal Value As String)
                _oMyRow.Item("HeatAccountNumber") = Value
                MarkDirty()
            End Set
        End Property
        ''' <summary>
        ''' Null reads as 0 without write-back, like the other EAP amounts below.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.EAPApp)> _
        Public Property TotalAnnualUtilityCost() As Decimal
            Get
                If _oMyRow.Item("TotalAnnualUtilityCost") Is DBNull.Value Then Return 0D
                Return CType(_oMyRow.Item("TotalAnnualUtilityCost"), Decimal)
            End Get
            Set(ByVal Value As Decimal)
                _oMyRow.Item("TotalAnnualUtilityCost") = Value
                MarkDirty()
            End Set
        End Property
        <ChangesData(True), AppType(AppTypes.EAPApp)> _
        Public Property AverageUnitRate() As Decimal
            Get
                If _oMyRow.Item("AverageUnitRate") Is DBNull.Value Then Return 0D
                Return CType(_oMyRow.Item("AverageUnitRate"), Decimal)
            End Get
            Set(ByVal Value As Decimal)
                _oMyRow.Item("AverageUnitRate") = Value
                MarkDirty()
            End Set
        End Property

        ''' <summary>
        ''' Tri-state: -1 for null, 1 for a true column, 0 otherwise. The setter stores the integer
        ''' and validates only once _bOkToValidate is True.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.EAPApp)> _
        Public Property BudgetBilling() As Integer
            Get
                If IsDBNull(_oMyRow.Item("BudgetBilling")) Then
                    Return -1
                End If
                Return IIf(_oMyRow.Item("BudgetBilling") = True, 1, 0)
            End Get
            Set(ByVal value As Integer)
                _oMyRow.Item("BudgetBilling") = value
                If _bOkToValidate Then
                    _oValidator.ValidateBudgetBilling()
                End If
                MarkDirty()
            End Set
        End Property
        <ChangesData(True), AppType(AppTypes.EAPApp)> _
        Public Property AnnualUnitUsage() As Decimal
            Get
                If _oMyRow.Item("AnnualUnitUsage") Is DBNull.Value Then Return 0D
                Return CType(_oMyRow.Item("AnnualUnitUsage"), Decimal)
            End Get
            Set(ByVal Value As Decimal)
                _oMyRow.Item("AnnualUnitUsage") = Value
                MarkDirty()
            End Set
        End Property
        ''' <summary>
        ''' -1 for null, matching the "-1" blank row at the top of PossibleDenialReasons.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.EAPApp)> _
        Public Property HVClaimDenialKey() As Integer
            Get
                If _oMyRow.Item("HVClaimDenialKey") Is DBNull.Value Then Return -1
                Return Convert.ToInt32(_oMyRow.Item("HVClaimDenialKey"))
            End Get
            Set(ByVal Value As Integer)
                _oMyRow.Item("HVClaimDenialKey") = Value
                MarkDirty()
            End Set
        End Property

        <ChangesData(True), AppType(AppTypes.EAPApp)> _
        Public Property EVClaimDenialKey() As Integer
            Get
                If _oMyRow.Item("EVClaimDenialKey") Is DBNull.Value Then Return -1
                Return Convert.ToInt32(_oMyRow.Item("EVClaimDenialKey"))
            End Get
            Set(ByVal Value As Integer)
                _oMyRow.Item("EVClaimDenialKey") = Value
                MarkDirty()
            End Set
        End Property
        ''' <summary>
        ''' Setting a status turns on HasEAPApp unless it is the not-applying value, requests a
        ''' fresh previous summer fill, runs the status, dwelling, heat, income-level, claim and
        ''' ineligible-client checks once the validator exists, then recalculates the matrix.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.EAPApp)> _
        Public Property EAPStatus() As Integer
            Get
                If _oMyRow.Item("EAPApplicationStatus") Is DBNull.Value Then _oMyRow.Item("EAPApplicationStatus") = 0
                Return CType(_oMyRow.Item("EAPApplicationStatus"), Integer)
            End Get
            Set(ByVal Value As Integer)
                _oMyRow.Item("EAPApplicationStatus") = Value
                ' HasEAPApp only turns on here; choosing not applying later leaves it True.
                If Not Value = _nEAPNotApplyingFor Then
                    _oMyRow.Item("HasEAPApp") = True
                End If

                MarkDirty()
                ShouldCalcPrevSummerFill = True
                If Not _oValidator Is Nothing Then
                    _oValidator.StatusChanged()
                    _oValidator.ValidateDwellingType()
                    _oValidator.ValidatePrimaryHeatSource()
                    'Validates income when the application status changes to Approved, Approved on Hold or Did not Pay
                    _oValidator.ValidateIncomeLevelEAPStatus()
                    If Not (Me.Claims Is Nothing) Then
                        'When application status changed from Denied/Canceled to Did not pay emergency fund, the status of the on hold
                        'claim changed as view only, approved emergency fund status changed as approved, 
                        '.i.e.  vice versa if requires.
                        Me.Claims.ValidateOnHoldClaims()
                        Me.Claims.ValidateEmergencyFunds()
                    End If
                    _oValidator.CheckMemberAgainstIneligibleClients()
                End If
                ' The recalculation runs even when the validator has not been created yet.
                Me.Matrix.RecalcMatrix(False)
            End Set
        End Property
        ''' <summary>
        ''' The summer and local-fund statuses only notify the validator and mark dirty; they set no
        ''' Has flag and trigger no recalculation.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.EAPApp)> _
        Public Property SummerCoolStatus() As Integer
            Get
                If _oMyRow.Item("SummerCoolStatus") Is DBNull.Value Then _oMyRow.Item("SummerCoolStatus") = 0
                Return CType(_oMyRow.Item("SummerCoolStatus"), Integer)
            End Get
            Set(ByVal Value As Integer)
                _oMyRow.Item("SummerCoolStatus") = Value
                If Not _oValidator Is Nothing Then
                    _oValidator.StatusChanged()
                End If
                MarkDirty()
            End Set
        End Property
        <ChangesData(True), AppType(AppTypes.EAPApp)> _
        Public Property SummerFillStatus() As Integer
            Get
                If _oMyRow.Item("SummerFillStatus") Is DBNull.Value Then _oMyRow.Item("SummerFillStatus") = 0
                Return CType(_oMyRow.Item("SummerFillStatus"), Integer)
            End Get
            Set(ByVal Value As Integer)
                _oMyRow.Item("SummerFillStatus") = Value
                If Not _oValidator Is Nothing Then
                    _oValidator.StatusChanged()
                End If
                MarkDirty()
            End Set
        End Property
        <ChangesData(True), AppType(AppTypes.EAPApp)> _
        Public Property LocalFundingProgram() As Integer
            Get
                If _oMyRow.Item("LocalFundStatus") Is DBNull.Value Then _oMyRow.Item("LocalFundStatus") = 0
                Return CType(_oMyRow.Item("LocalFundStatus"), Integer)
            End Get
            Set(ByVal Value As Integer)
                _oMyRow.Item("LocalFundStatus") = Value
                If Not _oValidator Is Nothing Then
                    _oValidator.StatusChanged()
                End If
                MarkDirty()
            End Set
        End Property
        ''' <summary>
        ''' True when any of the four statuses equals its approved code key. Or does not
        ''' short-circuit, so all four getters run, and each writes 0 into its column if that column
        ''' is null.
        ''' </summary>
        <ChangesData(False), AppType(AppTypes.EAPApp)> _
        Public ReadOnly Property AnyEapStatusApproved() As Boolean
            Get
                Return EAPStatus = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusApproved) Or SummerCoolStatus = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.SummerCoolAppStatusApproved) Or SummerFillStatus = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.SummerFillAppStatusApproved) Or LocalFundingProgram = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.LocalFundingApproved)
            End Get
        End Property

#End Region

#Region " Public Methods "

#End Region

#Region " Private Methods "

#Region "Customer Vendor Sponsored Program -  Controls population for Lookups - Depreciated"

#End Region


#End Region

#Region " Shared and Public Shared "

#End Region

#Region " Event Handlers "

#End Region



#Region "Properties"

#Region "General"




#Region "MatrixPoints"

        ''' <summary>
        ''' Null reads as 0 and is written back; BasicBenefit and the save-time mismatch details
        ''' read it.
        ''' </summary>
        <AppType(AppTypes.EAPApp)>
        <ChangesData(True)>
        Public Property MatrixPoints() As Integer
            Get
                If IsDBNull(_oMyRow("MatrixPoints")) Then _oMyRow("MatrixPoints") = 0
                Return _oMyRow("MatrixPoints")
            End Get
            Set(ByVal Value As Integer)
                _oMyRow("MatrixPoints") = Value

            End Set
        End Property


#End Region

#Region "BenefitEAP"


        ''' <summary>
        ''' Stores the amount, marks dirty, recalculates the matrix, then reruns the claim-total and
        ''' crisis-claim checks and finally the crisis-amount and subsidized checks.
        ''' </summary>
        <AppType(AppTypes.EAPApp)>
        <ChangesData(True)>
        Public Property BenefitCrisis() As Decimal
            Get
                If IsDBNull(_oMyRow("BenefitCrisis")) Then _oMyRow("BenefitCrisis") = 0.0
                Return _oMyRow("BenefitCrisis")
            End Get
            Set(ByVal Value As Decimal)
                _oMyRow("BenefitCrisis") = Value
                MarkDirty()

                Matrix.RecalcMatrix(True)

                Claims.ValidateTotalClaimAmount()

                Claims.ValidateTotalCrisisClaimAmount()

                Validator.ValidateCrisisAmount()

                Validator.ValidateSubsidized()

            End Set
        End Property


        ''' <summary>
        ''' Setting it reruns the claim-total, regular-claim, dollars-used and emergency-fund checks
        ''' on the claims collection.
        ''' </summary>
        <AppType(AppTypes.EAPApp)>
        <ChangesData(True)>
        Public Property BenefitRegular() As Decimal
            Get
                If IsDBNull(_oMyRow("BenefitRegular")) Then _oMyRow("BenefitRegular") = 0.0
                Return _oMyRow("BenefitRegular")
            End Get
            Set(ByVal Value As Decimal)
                _oMyRow("BenefitRegular") = Value


                Claims.ValidateTotalClaimAmount()

                Claims.ValidateTotalRegularClaimAmount()

                Claims.ValidateTotalDollarsUsed()

                Claims.ValidateEmergencyFunds()

            End Set
        End Property
        ''' <summary>
        ''' Sum of both benefits: 300 regular and 100 crisis give 400. BenefitRemaining subtracts
        ''' claims from this.
        ''' </summary>
        <AppType(AppTypes.EAPApp)>
        <ChangesData(False)>
        Public ReadOnly Property BenefitEAP() As Decimal
            Get
                Return BenefitRegular + BenefitCrisis
            End Get
        End Property

#End Region

#Region "PreviousSummerFill"
        ''' <summary>
        ''' Setting it revalidates every claim against the new figure; FinishGetPreviousSummerFill
        ''' sets it from a worker thread.
        ''' </summary>
        <ChangesData(True)>
        <AppType(AppTypes.EAPApp)>
        Public Property PreviousSummerFill() As Decimal
            Get
                If IsDBNull(_oMyRow("PreviousSummerFill")) Then _oMyRow("PreviousSummerFill") = 0.0
                Return _oMyRow("PreviousSummerFill")
            End Get
            Set(ByVal Value As Decimal)
                _oMyRow("PreviousSummerFill") = Value
                Claims.ValidateAllClaimsForPrevSummerFill()
            End Set
        End Property

#End Region

#Region "ProgramYear"

        ''' <summary>
        ''' If the row's table lacks the column, it is added and filled: 0 for a new application,
        ''' otherwise the year that ProgramYears derives from ApplicationDate. The value is written
        ''' only through the row, by the constructors and LoadFromDataSet.
        ''' </summary>
        <AppType(AppTypes.EAPApp)>
        <ChangesData(True)>
        Public ReadOnly Property ProgramYear() As Integer
            Get

                If Not _oMyRow.Table.Columns.Contains("ProgramYear") Then
                    _oMyRow.Table.Columns.Add("ProgramYear", GetType(System.Int32))

                    If _bIsNew Then

                        _oMyRow("ProgramYear") = 0
                    Else

                        _oMyRow("ProgramYear") = _ProgramYears.ProgramYearFromDate(ApplicationDate)
                    End If
                End If

                Return _oMyRow("ProgramYear")
            End Get
        End Property

#End Region

#Region "CanChangeProgramYear"

        ''' <summary>
        ''' False once any claim exists or the shared section is read-only: an editable application
        ''' with one claim cannot change year.
        ''' </summary>
        Public ReadOnly Property CanChangeProgramYear As Boolean
            Get

                If Not IsSharedEnabled OrElse Not HasNoClaims Then
                    Return False
                End If

                Return True
            End Get
        End Property

#End Region

#Region "SpecialReview"

        <AppType(AppTypes.EAPApp)>
        <ChangesData(True)>
        Public Property SpecialReview() As Boolean
            Get
                If IsDBNull(_oMyRow("SpecialReview")) Then _oMyRow("SpecialReview") = False
                Return _oMyRow("SpecialReview")
            End Get
            Set(ByVal Value As Boolean)

                ' Stored, then the matrix is recalculated before the object is marked dirty.
                _oMyRow("SpecialReview") = Value

                Matrix.RecalcMatrix(True)
                MarkDirty()


            End Set
        End Property

#End Region

#Region "NotifyLetterPrinted"
        <ChangesData(True)>
        <AppType(AppTypes.EAPApp)>
        Public Property NotifyLetterPrinted() As Boolean
            Get
                If IsDBNull(_oMyRow("NotifyLetterPrinted")) Then _oMyRow("NotifyLetterPrinted") = False


                Return _oMyRow("NotifyLetterPrinted")
            End Get
            Set(ByVal Value As Boolean)


                _oMyRow("NotifyLetterPrinted") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "AppliedForWAP"
        ''' <summary>
        ''' The column may be missing from the loaded table; then reads return False and writes are
        ''' ignored. The setter copies the value into DwellingPreviouselyWeatherized, whose own
        ''' setter copies back, keeping both columns equal.
        ''' </summary>
        <ChangesData(True)>
        <AppType(AppTypes.EAPApp)>
        Public Property AppliedForWAP() As Boolean
            Get
                Dim f = False
                If (oMyData.Columns.IndexOf("AppliedForWAP") <> -1) Then
                    If IsDBNull(_oMyRow("AppliedForWAP")) Then _oMyRow("AppliedForWAP") = False


                    f = _oMyRow("AppliedForWAP")
                End If
                Return f
            End Get
            Set(ByVal Value As Boolean)

                If (oMyData.Columns.IndexOf("AppliedForWAP") <> -1) Then
                    _oMyRow("AppliedForWAP") = Value
                    _oMyRow("DwellingPreviouselyWeatherized") = Value
                    MarkDirty()
                End If
            End Set
        End Property
#End Region

#Region "UseUnearnedIncome"
        ''' <summary>
        ''' Backed by the UseEarnedIncome column, which the import constructor resets to False. Null
        ''' reads as False; setting it recalculates the matrix.
        ''' </summary>
        <ChangesData(True)>
        <AppType(AppTypes.EAPApp)>
        Public Property UseUnearnedIncome() As Boolean
            Get
                If IsDBNull(_oMyRow("UseEarnedIncome")) Then Return False

                Return _oMyRow("UseEarnedIncome")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("UseEarnedIncome") = Value
                MarkDirty()

                Matrix.RecalcMatrix(True)
            End Set
        End Property
#End Region

#Region "HasNoClaims"
        ''' <summary>
        ''' Counts the claims collection, so it needs a completed load.
        ''' </summary>
        <AppType(AppTypes.EAPApp)>
        <ChangesData(False)>
        Public ReadOnly Property HasNoClaims() As Boolean
            Get
                Return _oClaims.Count <= 0
            End Get
        End Property
#End Region

#Region "NotHasNoClaims"
        <AppType(AppTypes.EAPApp)>
        <ChangesData(False)>
        Public ReadOnly Property NotHasNoClaims() As Boolean
            Get
                Return Not Me.HasNoClaims
            End Get
        End Property
#End Region

#Region "PrevAppIncomeCodes"
        <ChangesData(True)>
        <AppType(AppTypes.EAPApp)>
        Public ReadOnly Property PrevAppIncomeCodes() As String
            Get
                ' DBNull.ToString gives an empty string, so a null column reads as "".
                Return _oMyRow("PrevAppIncomeCodes").ToString
            End Get
        End Property
#End Region

#Region "ExceptionCode"
        ''' <summary>
        ''' A non-empty value makes AssertRule treat each new rule as persistable and uploadable.
        ''' </summary>
        <ChangesData(True)>
        <AppType(AppTypes.EAPApp)>
        Public ReadOnly Property ExceptionCode() As String
            Get
                Return _oMyRow("ExceptionCode").ToString
            End Get
        End Property
#End Region

#Region "Central App"

#Region "ReceiveMedSelectInfoCK"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property ReceiveMedSelectInfoCK() As Integer
            Get
                ' The central-intake properties below follow one pattern: null reads write a
                ' default back into the row, and setters store the value and call MarkDirty.
                If IsDBNull(_oMyRow("ReceiveMedSelectInfoCK")) Then _oMyRow("ReceiveMedSelectInfoCK") = 0
                Return _oMyRow("ReceiveMedSelectInfoCK")
            End Get
            Set(ByVal Value As Integer)
                _oMyRow("ReceiveMedSelectInfoCK") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "CentralAppOwnershipType"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property CentralAppOwnershipType() As Integer
            Get
                If IsDBNull(_oMyRow("CentralOwnershipCK")) Then _oMyRow("CentralOwnershipCK") = 0
                Return _oMyRow("CentralOwnershipCK")
            End Get
            Set(ByVal Value As Integer)
                _oMyRow("CentralOwnershipCK") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "CentralAppDwellingType"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property CentralAppDwellingType() As Integer
            Get
                If IsDBNull(_oMyRow("CentralDwellingCK")) Then _oMyRow("CentralDwellingCK") = 0
                Return _oMyRow("CentralDwellingCK")
            End Get
            Set(ByVal Value As Integer)
                _oMyRow("CentralDwellingCK") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "UtilityCompanyKey"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property UtilityCompanyKey() As Integer
            Get
                If IsDBNull(_oMyRow("UtilityCompanyKey")) Then _oMyRow("UtilityCompanyKey") = 0
                Return _oMyRow("UtilityCompanyKey")
            End Get
            Set(ByVal Value As Integer)
                _oMyRow("UtilityCompanyKey") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "AttendedEnergyConservationWorkShop"

        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property AttendedEnergyConservationWorkShop() As Boolean
            Get


                If IsDBNull(_oMyRow("AttendedEnergyConservationWorkShop")) Then _oMyRow("AttendedEnergyConservationWorkShop") = False


                Return _oMyRow("AttendedEnergyConservationWorkShop")
            End Get

            Set(ByVal Value As Boolean)
                _oMyRow("AttendedEnergyConservationWorkShop") = Value
                MarkDirty()

            End Set
        End Property
#End Region

#Region "ReceivedMedicaidSelectInformation"


        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property ReceivedMedicaidSelectInformation() As Boolean
            Get
                If IsDBNull(_oMyRow("ReceivedMedicaidSelectInfo")) Then _oMyRow("ReceivedMedicaidSelectInfo") = False
                Return _oMyRow("ReceivedMedicaidSelectInfo")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("ReceivedMedicaidSelectInfo") = Value

                MarkDirty()
            End Set
        End Property
#End Region

#Region "ReturnedMedicaidSelectInformation"
        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property ReturnedMedicaidSelectInformation() As Boolean
            Get

                If IsDBNull(_oMyRow("ReturnedMedicaidSelectInfo")) Then _oMyRow("ReturnedMedicaidSelectInfo") = False
                Return _oMyRow("ReturnedMedicaidSelectInfo")

            End Get
            Set(ByVal Value As Boolean)

                _oMyRow("ReturnedMedicaidSelectInfo") = Value

                MarkDirty()

            End Set
        End Property
#End Region

#Region "UtilitiesCurrentlyOn"
        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property UtilitiesCurrentlyOn() As Boolean
            Get

                If IsDBNull(_oMyRow("UtilitiesOn")) Then _oMyRow("UtilitiesOn") = False
                Return _oMyRow("UtilitiesOn")

            End Get
            Set(ByVal Value As Boolean)

                _oMyRow("UtilitiesOn") = Value
                MarkDirty()

            End Set
        End Property
#End Region

#Region "DwellingPreviouselyWeatherized"
        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property DwellingPreviouselyWeatherized() As Boolean
            Get
                If IsDBNull(_oMyRow("DwellingPreviouselyWeatherized")) Then _oMyRow("DwellingPreviouselyWeatherized") = False
                Return _oMyRow("DwellingPreviouselyWeatherized")
            End Get
            Set(ByVal Value As Boolean)
                ' Mirrors into AppliedForWAP so the two columns stay equal.
                _oMyRow("DwellingPreviouselyWeatherized") = Value
                _oMyRow("AppliedForWAP") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "DwellingIsSafeAndSecure"
        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property DwellingIsSafeAndSecure() As Boolean
            Get
                If IsDBNull(_oMyRow("DwellingSafeAndSecure")) Then _oMyRow("DwellingSafeAndSecure") = False
                Return _oMyRow("DwellingSafeAndSecure")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("DwellingSafeAndSecure") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "AttendedEnergyClass"
        ''' <summary>
        ''' Derived from the text field: True when EnergyClassAttended is non-empty.
        ''' </summary>
        <AppType(AppTypes.CentralApp)>
        <ChangesData(False)>
        Public ReadOnly Property AttendedEnergyClass() As Boolean
            Get
                Return EnergyClassAttended.Length <> 0
            End Get
        End Property
#End Region

#Region "EnergyClassAttended"

        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property EnergyClassAttended() As String
            Get
                Return _oMyRow("EnergyClassAttended") + ""
            End Get
            Set(ByVal Value As String)
                _oMyRow("EnergyClassAttended") = Value
                MarkDirty()
            End Set
        End Property

#End Region

#Region "ReceivedUtilityAssistance"
        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property ReceivedUtilityAssistance() As Boolean
            Get
                If IsDBNull(_oMyRow("ReceivedUtilityAssistance")) Then _oMyRow("ReceivedUtilityAssistance") = False
                Return _oMyRow("ReceivedUtilityAssistance")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("ReceivedUtilityAssistance") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "PaymentForDwellingPaidConsistantly"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property PaymentForDwellingPaidConsistantly() As Boolean
            Get
                If IsDBNull(_oMyRow("DwellingPaymentPaidConsistantly")) Then _oMyRow("DwellingPaymentPaidConsistantly") = False
                Return _oMyRow("DwellingPaymentPaidConsistantly")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("DwellingPaymentPaidConsistantly") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "DwellingMonthlyCost"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property DwellingMonthlyCost() As Double
            Get
                If IsDBNull(_oMyRow("DwellingMonthlyCost")) Then _oMyRow("DwellingMonthlyCost") = 0.0
                Return _oMyRow("DwellingMonthlyCost")
            End Get
            Set(ByVal Value As Double)
                _oMyRow("DwellingMonthlyCost") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "EmploymentType"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property EmploymentType() As Integer
            Get
                If IsDBNull(_oMyRow("EmploymentTypeCK")) Then _oMyRow("EmploymentTypeCK") = 0
                Return _oMyRow("EmploymentTypeCK")
            End Get
            Set(ByVal Value As Integer)
                _oMyRow("EmploymentTypeCK") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "CurrentJobYears"

        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property CurrentJobYears() As Integer
            Get
                If IsDBNull(_oMyRow("CurrentJobYears")) Then _oMyRow("CurrentJobYears") = 0
                Return _oMyRow("CurrentJobYears")
            End Get
            Set(ByVal Value As Integer)
                _oMyRow("CurrentJobYears") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "HaveBenefits"

        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property HaveBenefits() As Boolean
            Get
                If IsDBNull(_oMyRow("HaveBenefits")) Then _oMyRow("HaveBenefits") = False
                Return _oMyRow("HaveBenefits")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("HaveBenefits") = Value
                MarkDirty()
            End Set
        End Property
#End Region



#Region "IncomeMeetsBasicExpenses"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property IncomeMeetsBasicExpenses() As Boolean
            Get
                If IsDBNull(_oMyRow("IncomeMeetsBasicExpenses")) Then _oMyRow.Item("IncomeMeetsBasicExpenses") = False
                Return _oMyRow("IncomeMeetsBasicExpenses")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("IncomeMeetsBasicExpenses") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "HasSoughtAssistance"
        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property HasSoughtAssistance() As Boolean
            Get
                If IsDBNull(_oMyRow("EverSeekAssistance")) Then _oMyRow("EverSeekAssistance") = False
                Return _oMyRow("EverSeekAssistance")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("EverSeekAssistance") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "SoughtAssistanceFromCK"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property SoughtAssistanceFromCK() As Integer
            Get
                If IsDBNull(_oMyRow("SeekAssistanceFromCK")) Then _oMyRow("SeekAssistanceFromCK") = 0
                Return _oMyRow("SeekAssistanceFromCK")
            End Get
            Set(ByVal Value As Integer)
                _oMyRow("SeekAssistanceFromCK") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "LackOfTransportation"
        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property LackOfTransportation() As Boolean
            Get
                If IsDBNull(_oMyRow("LackOftransportation")) Then _oMyRow("LackOftransportation") = False
                Return _oMyRow("LackOftransportation")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("LackOftransportation") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "HaveSpecialSkills"
        <AppType(AppTypes.CentralApp)>
        <ChangesData(False)>
        Public ReadOnly Property HaveSpecialSkills() As Boolean
            Get
                ' Derived from the text field: True when SpecialSkills is non-empty.
                Return SpecialSkills.Length() <> 0
            End Get
        End Property
#End Region

#Region "SpecialSkills"

        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property SpecialSkills() As String
            Get
                Return _oMyRow("SpecialSkills") + ""
            End Get
            Set(ByVal Value As String)
                _oMyRow("SpecialSkills") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "HighSchoolDiplomaType"

        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property HighSchoolDiplomaType() As Integer
            Get
                If IsDBNull(_oMyRow("HighSchoolDiplomaCK")) Then _oMyRow("HighSchoolDiplomaCK") = 0
                Return _oMyRow("HighSchoolDiplomaCK")
            End Get
            Set(ByVal Value As Integer)
                _oMyRow("HighSchoolDiplomaCK") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "AttendedProfessionalTraining"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property AttendedProfessionalTraining() As Boolean
            Get
                If IsDBNull(_oMyRow("AttendedProfessionalTraining")) Then _oMyRow("AttendedProfessionalTraining") = False
                Return _oMyRow("AttendedProfessionalTraining")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("AttendedProfessionalTraining") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "ChildAttendsSchool"
        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property ChildAttendsSchool() As Boolean
            Get
                If IsDBNull(_oMyRow("ChildAttendsSchool")) Then _oMyRow("ChildAttendsSchool") = False
                Return _oMyRow("ChildAttendsSchool")
            End Get
            Set(ByVal Value As Boolean)

                _oMyRow("ChildAttendsSchool") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "ChildAttendsDayCare"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property ChildAttendsDayCare() As Boolean
            Get
                If IsDBNull(_oMyRow("ChildAttendsDayCare")) Then _oMyRow("ChildAttendsDayCare") = False
                Return _oMyRow("ChildAttendsDayCare")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("ChildAttendsDayCare") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "ChildAttendsHeadStart"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property ChildAttendsHeadStart() As Boolean
            Get
                If IsDBNull(_oMyRow("ChildAttendsHeadStart")) Then _oMyRow("ChildAttendsHeadStart") = False
                Return _oMyRow("ChildAttendsHeadStart")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("ChildAttendsHeadStart") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "SchoolName"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property SchoolName() As String
            Get
                Return _oMyRow("SchoolName") + ""
            End Get
            Set(ByVal Value As String)
                _oMyRow("SchoolName") = Value
                MarkDirty()
            End Set
        End Property
#End Region


#Region "ReceivesAssistanceForDayCareBooksOrSchoolLunch"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property ReceivesAssistanceForDayCareBooksOrSchoolLunch() As Boolean
            Get
                If IsDBNull(_oMyRow("ReceiveDayCareBooksSchoolLunchAssistance")) Then _oMyRow("ReceiveDayCareBooksSchoolLunchAssistance") = False

                Return _oMyRow("ReceiveDayCareBooksSchoolLunchAssistance")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("ReceiveDayCareBooksSchoolLunchAssistance") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "ChildrenSchoolPerformance"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property ChildrenSchoolPerformance() As String
            Get
                Return _oMyRow("ChildrenSchoolPerformance") + ""
            End Get
            Set(ByVal Value As String)
                _oMyRow("ChildrenSchoolPerformance") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "ChildrenAttendSchoolRegularly"
        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property ChildrenAttendSchoolRegularly() As Boolean
            Get
                If IsDBNull(_oMyRow("ChildrenAttendSchoolRegularly")) Then _oMyRow("ChildrenAttendSchoolRegularly") = False


                Return _oMyRow("ChildrenAttendSchoolRegularly")
            End Get

            Set(ByVal Value As Boolean)
                _oMyRow("ChildrenAttendSchoolRegularly") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "HaveChildDevelopmentConcerns"
        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property HaveChildDevelopmentConcerns() As Boolean
            Get
                ' The getter derives the answer from the ChildDevelopmentConcerns text: a null
                ' column is first set to an empty string, and the result is True when the text is
                ' non-empty.
                If IsDBNull(_oMyRow("ChildDevelopmentConcerns")) Then _oMyRow("ChildDevelopmentConcerns") = ""


                Return _oMyRow("ChildDevelopmentConcerns").length > 0
            End Get

            Set(ByVal Value As Boolean)
                _oMyRow("ChildDevelopmentConcerns") = Value
                MarkDirty()
            End Set
        End Property
#End Region


#Region "ChildDevelopmentConcerns"
        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property ChildDevelopmentConcerns() As String
            Get
                ' Null reads as an empty string and is written back.
                If IsDBNull(_oMyRow("ChildDevelopmentConcerns")) Then _oMyRow("ChildDevelopmentConcerns") = ""


                Return _oMyRow("ChildDevelopmentConcerns")
            End Get

            Set(ByVal Value As String)
                _oMyRow("ChildDevelopmentConcerns") = Value
                MarkDirty()
            End Set
        End Property
#End Region


#Region "HavePositiveInteractionWithChildren"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property HavePositiveInteractionWithChildren() As Boolean
            Get
                If IsDBNull(_oMyRow("HavePositiveInteractionWithChildren")) Then _oMyRow("HavePositiveInteractionWithChildren") = False
                Return _oMyRow("HavePositiveInteractionWithChildren")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("HavePositiveInteractionWithChildren") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "ChildrenPrimaryLanguage"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property ChildrenPrimaryLanguage() As Integer
            Get
                If IsDBNull(_oMyRow("ChildrenPrimaryLanguageCK")) Then _oMyRow("ChildrenPrimaryLanguageCK") = 0
                Return _oMyRow("ChildrenPrimaryLanguageCK")
            End Get
            Set(ByVal Value As Integer)
                _oMyRow("ChildrenPrimaryLanguageCK") = Value
                MarkDirty()
            End Set
        End Property
#End Region


#Region "ChildrenImmunizationsCurrent"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property ChildrenImmunizationsCurrent() As Boolean
            Get
                If IsDBNull(_oMyRow("ChildrenImmunizationsCurrent")) Then _oMyRow.Item("ChildrenImmunizationsCurrent") = False

                Return _oMyRow("ChildrenImmunizationsCurrent")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("ChildrenImmunizationsCurrent") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "ChildrenHavePrimaryCareDoctor"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property ChildrenHavePrimaryCareDoctor() As Boolean
            Get
                If IsDBNull(_oMyRow("ChildrenHavePrimaryCareDoctor")) Then _oMyRow.Item("ChildrenHavePrimaryCareDoctor") = False

                Return _oMyRow("ChildrenHavePrimaryCareDoctor")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("ChildrenHavePrimaryCareDoctor") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "UseFreeClinics"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property UseFreeClinics() As Boolean
            Get
                If IsDBNull(_oMyRow("UseFreeClinics")) Then _oMyRow("UseFreeClinics") = False
                Return _oMyRow("UseFreeClinics")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("UseFreeClinics") = Value
                MarkDirty()
            End Set
        End Property
#End Region


#Region "HOHHasPrimaryCareDoctor"
        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property HOHHasPrimaryCareDoctor() As Boolean
            Get
                If IsDBNull(_oMyRow("HOHHasPrimaryCareDoctor")) Then _oMyRow("HOHHasPrimaryCareDoctor") = False
                Return _oMyRow("HOHHasPrimaryCareDoctor")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("HOHHasPrimaryCareDoctor") = Value
                MarkDirty()

            End Set
        End Property
#End Region

#Region "ImmediateMedicalAttentionMet"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property ImmediateMedicalAttentionMet() As Boolean
            Get
                If IsDBNull(_oMyRow("ImmediateMedicalAttentionMet")) Then _oMyRow("ImmediateMedicalAttentionMet") = False
                Return _oMyRow("ImmediateMedicalAttentionMet")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("ImmediateMedicalAttentionMet") = Value
                MarkDirty()
            End Set
        End Property
#End Region
#End Region
#End Region

#End Region


#Region "Collection / Object Members"

#End Region

    ''' <summary>
    ''' Members report a change affecting the counts; the recount also marks dirty and recalculates
    ''' the matrix.
    ''' </summary>
    Private Sub _oMembers_CountsNeedUpdated() Handles _oMembers.CountsNeedUpdated
        CalculateCounts()
    End Sub
    ''' <summary>
    ''' Passes member validation messages on to whoever listens to the application.
    ''' </summary>
    Private Sub _oMembers_InvalidPropertyValue(ByVal sPropertyName As String, ByVal sMessage As String, ByRef Sender As Object) Handles _oMembers.InvalidPropertyValue
        RaiseEvent InvalidPropertyValue(sPropertyName, sMessage, Sender)
    End Sub

#Region "Properties"

    Private Sub HandleUserMessage(ByRef sender As Object, ByRef oMsg As Object) Handles oUser.MsgReceived
    End Sub

#Region "Q.3 Other Questions."

#Region "Q.3.1 Transportion."

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property CoPaymentsPaid() As Boolean
        Get
            If _oMyRow("CoPaymentsPaid") Is DBNull.Value Then _oMyRow("CoPaymentsPaid") = False
            Return CType(_oMyRow("CoPaymentsPaid"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("CoPaymentsPaid") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property CanObtainPrescriptions() As Boolean
        Get
            If _oMyRow("CanObtainPrescriptions") Is DBNull.Value Then _oMyRow("CanObtainPrescriptions") = False
            Return CType(_oMyRow("CanObtainPrescriptions"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("CanObtainPrescriptions") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
    Public Property PublicTransportationAvailable() As Boolean
        Get
            If _oMyRow("PublicTransportationAvailable") Is DBNull.Value Then _oMyRow("PublicTransportationAvailable") = False
            Return CType(_oMyRow("PublicTransportationAvailable"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("PublicTransportationAvailable") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property HaveDriversLicence() As Boolean
        Get
            If _oMyRow("HaveDriversLicense") Is DBNull.Value Then _oMyRow("HaveDriversLicense") = False
            Return CType(_oMyRow("HaveDriversLicense"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("HaveDriversLicense") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property DriversLicenseCurrent() As Boolean
        Get
            If _oMyRow("DriversLicenseCurrent") Is DBNull.Value Then _oMyRow("DriversLicenseCurrent") = False
            Return CType(_oMyRow("DriversLicenseCurrent"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("DriversLicenseCurrent") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
 Public Property DoesDrive() As Boolean
        Get
            If _oMyRow("DoesDrive") Is DBNull.Value Then _oMyRow("DoesDrive") = False
            Return CType(_oMyRow("DoesDrive"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("DoesDrive") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
    Public Property OwnVehicle() As Boolean
        Get
            If _oMyRow("OwnVehicle") Is DBNull.Value Then _oMyRow("OwnVehicle") = False
            Return CType(_oMyRow("OwnVehicle"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("OwnVehicle") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property VehiclesReliable() As Boolean
        Get
            If _oMyRow("VehiclesReliable") Is DBNull.Value Then _oMyRow("VehiclesReliable") = False
            Return CType(_oMyRow("VehiclesReliable"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("VehiclesReliable") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
    Public Property HaveVehicleInsurance() As Boolean
        Get
            If _oMyRow("HaveVehicleInsurance") Is DBNull.Value Then _oMyRow("HaveVehicleInsurance") = False
            Return CType(_oMyRow("HaveVehicleInsurance"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("HaveVehicleInsurance") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property VehiclesCurrentlyRegistered() As Boolean
        Get
            If _oMyRow("VehiclesCurrentlyRegistered") Is DBNull.Value Then _oMyRow("VehiclesCurrentlyRegistered") = False
            Return CType(_oMyRow("VehiclesCurrentlyRegistered"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("VehiclesCurrentlyRegistered") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
    Public Property VehicleRegisteredByHOH() As Boolean
        Get
            If _oMyRow("VehicleRegisteredByHOH") Is DBNull.Value Then _oMyRow("VehicleRegisteredByHOH") = False
            Return CType(_oMyRow("VehicleRegisteredByHOH"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("VehicleRegisteredByHOH") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
    Public Property MostTransportationNeedsMet() As Boolean
        Get
            If _oMyRow("MostTransportationNeedsMet") Is DBNull.Value Then _oMyRow("MostTransportationNeedsMet") = False
            Return CType(_oMyRow("MostTransportationNeedsMet"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("MostTransportationNeedsMet") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
    Public Property TransportationNeedsDescription() As String
        Get
            Return _oMyRow("TransportationNeedsDescription") + ""
        End Get
        Set(ByVal Value As String)
            _oMyRow("TransportationNeedsDescription") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property CanAccessServices() As Boolean
        Get
            If _oMyRow("CanAccessServices") Is DBNull.Value Then _oMyRow("CanAccessServices") = False
            Return CType(_oMyRow("CanAccessServices"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("CanAccessServices") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property RelyOnOthersToAccessServices() As Boolean
        Get
            If _oMyRow("RelyOnOthersToAccessServices") Is DBNull.Value Then _oMyRow("RelyOnOthersToAccessServices") = False
            Return CType(_oMyRow("RelyOnOthersToAccessServices"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("RelyOnOthersToAccessServices") = Value
            MarkDirty()
        End Set
    End Property

#End Region

    <AppType(AppTypes.CentralApp), ChangesData(False)> _
Public ReadOnly Property InvolvedInSocialGroups() As Boolean
        Get
            Return SocialGroups.Length <> 0
        End Get
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property SocialGroups() As String
        Get
            Return _oMyRow("SocialGroups") + ""
        End Get
        Set(ByVal Value As String)
            _oMyRow("SocialGroups") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property BeenInvolvedInSubstanceAbuse() As Boolean
        Get
            If _oMyRow("BeenInvolvedInSubstanceAbuse") Is DBNull.Value Then _oMyRow("BeenInvolvedInSubstanceAbuse") = False
            Return CType(_oMyRow("BeenInvolvedInSubstanceAbuse"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("BeenInvolvedInSubstanceAbuse") = Value
            MarkDirty()
        End Set
    End Property

        <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property HadRecourseFromSubstanceAbuse() As Boolean
            Get
                If _oMyRow("HadRecourseFromSubstanceAbuse") Is DBNull.Value Then _oMyRow("HadRecourseFromSubstanceAbuse") = False
                Return CType(_oMyRow("HadRecourseFromSubstanceAbuse"), Boolean)
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("HadRecourseFromSubstanceAbuse") = Value
                MarkDirty()
            End Set
        End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property AnyoneUseIllegalDrugs() As Boolean
        Get
            If _oMyRow("AnyoneUseIllegalDrugs") Is DBNull.Value Then _oMyRow("AnyoneUseIllegalDrugs") = False
            Return CType(_oMyRow("AnyoneUseIllegalDrugs"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("AnyoneUseIllegalDrugs") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property BeenExposedToDomesticViolence() As Boolean
        Get
            If _oMyRow("BeenExposedToDomesticViolence") Is DBNull.Value Then _oMyRow("BeenExposedToDomesticViolence") = False
            Return CType(_oMyRow("BeenExposedToDomesticViolence"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("BeenExposedToDomesticViolence") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property FamilyBeenExposedToDomesticViolence() As Boolean
        Get
            If _oMyRow("FamilyBeenExposedToDomesticViolence") Is DBNull.Value Then _oMyRow("FamilyBeenExposedToDomesticViolence") = False
            Return CType(_oMyRow("FamilyBeenExposedToDomesticViolence"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("FamilyBeenExposedToDomesticViolence") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property HaveSoughtCounselingForAbuse() As Boolean
        Get
            If _oMyRow("HaveSoughtCounselingForAbuse") Is DBNull.Value Then _oMyRow("HaveSoughtCounselingForAbuse") = False
            Return CType(_oMyRow("HaveSoughtCounselingForAbuse"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("HaveSoughtCounselingForAbuse") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property SignDate() As Date
        Get
            ' The first read of a null signing date stores today's date, as ApplicationDate does.
            If _oMyRow("dteSigned") Is DBNull.Value Then _oMyRow("dteSigned") = Date.Today
            Return CType(_oMyRow("dteSigned"), Date)
        End Get
        Set(ByVal Value As Date)
            _oMyRow("dteSigned") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property FoodPantry() As Boolean
        Get
            If _oMyRow("FoodPantry") Is DBNull.Value Then _oMyRow("FoodPantry") = False
            Return CType(_oMyRow("FoodPantry"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("FoodPantry") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property IDA() As Boolean
        Get
            If _oMyRow("IDA") Is DBNull.Value Then _oMyRow("IDA") = False
            Return CType(_oMyRow("IDA"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("IDA") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property FSS() As Boolean
        Get
            If _oMyRow("FSS") Is DBNull.Value Then _oMyRow("FSS") = False
            Return CType(_oMyRow("FSS"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("FSS") = Value
            MarkDirty()
        End Set
    End Property

    ''' <summary>
    ''' Any value other than not applying turns on HasCentralApp; the flag is never turned off here.
    ''' The change event is raised on every set, even with the same value.
    ''' </summary>
    <AppType(AppTypes.CentralApp), ChangesData(True)> _
    Public Property CentralAppStatus() As Integer
        Get
            If _oMyRow("CentralAppStatus") Is DBNull.Value Then _oMyRow("CentralAppStatus") = 0
            Return CType(_oMyRow("CentralAppStatus"), Integer)
        End Get
        Set(ByVal Value As Integer)
            _oMyRow("CentralAppStatus") = Value
            If Value <> _nCentralNotApplyingFor Then
                _oMyRow("HasCentralApp") = True
            End If
            MarkDirty()
            RaiseEvent CentralAppStatusChanged()
        End Set
    End Property

    ''' <summary>
    ''' True as soon as any member has a selected income type whose IncomeName is "C"; the loops
    ''' return at the first hit, and False when none is found.
    ''' </summary>
    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public ReadOnly Property TANF() As Boolean
        Get
            For Each oMember As Member In Members
                For Each oIncome As IncomeType In oMember.IncomeTypes
                    If oIncome.IncomeName = "C" And oIncome.IsSelected = True Then
                        Return True
                    End If
                Next
            Next
            Return False
        End Get
    End Property


#Region "Q.3.4 Water Assistance."

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property WaterProgramKey() As Integer
        Get
            ' -1 is written into a null column, the same empty key value the vendor properties
            ' report.
            If _oMyRow("WaterProgramKey") Is DBNull.Value Then _oMyRow("WaterProgramKey") = -1
            Return _oMyRow("WaterProgramKey")
        End Get
        Set(ByVal Value As Integer)
            _oMyRow("WaterProgramKey") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property WaterAccountNmbr() As String
        Get
            If _oMyRow("AccountNmbr") Is DBNull.Value Then _oMyRow("AccountNmbr") = ""
            Return CType(_oMyRow("AccountNmbr"), String)
        End Get
        Set(ByVal Value As String)
            _oMyRow("AccountNmbr") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property WaterNameOnAccount() As String
        Get
            If _oMyRow("NameOnAccount") Is DBNull.Value Then _oMyRow("NameOnAccount") = ""
            Return CType(_oMyRow("NameOnAccount"), String)
        End Get
        Set(ByVal Value As String)
            _oMyRow("NameOnAccount") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property WaterBenefitAmount() As Double
        Get
            If _oMyRow("WaterBenefitAmount") Is DBNull.Value Then _oMyRow("WaterBenefitAmount") = 0
            Return CType(_oMyRow("WaterBenefitAmount"), Double)
        End Get
        Set(ByVal Value As Double)
            _oMyRow("WaterBenefitAmount") = Value
            MarkDirty()
        End Set
    End Property
    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property WaterBenefitAmount2() As Double
        Get
            If _oMyRow("WaterBenefitAmount2") Is DBNull.Value Then _oMyRow("WaterBenefitAmount2") = 0
            Return CType(_oMyRow("WaterBenefitAmount2"), Double)
        End Get
        Set(ByVal Value As Double)
            _oMyRow("WaterBenefitAmount2") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property dteWaterService() As Date
        Get
            ' The first read of a null date stores today's date, as with the second service date.
            If _oMyRow("dteWaterService") Is DBNull.Value Then _oMyRow("dteWaterService") = Now.Date
            Return CType(_oMyRow("dteWaterService"), Date)
        End Get
        Set(ByVal Value As Date)
            _oMyRow("dteWaterService") = Value
            MarkDirty()
        End Set
    End Property
    <AppType(AppTypes.CentralApp), ChangesData(True)> _
    Public Property dteWaterService2() As Date
        Get
            If _oMyRow("dteWaterService2") Is DBNull.Value Then _oMyRow("dteWaterService2") = Now.Date
            Return CType(_oMyRow("dteWaterService2"), Date)
        End Get
        Set(ByVal Value As Date)
            _oMyRow("dteWaterService2") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property ThreeMonthsOverdue() As Boolean
        Get
            If _oMyRow("ThreeMonthsOverdue") Is DBNull.Value Then _oMyRow("ThreeMonthsOverdue") = False
            Return CType(_oMyRow("ThreeMonthsOverdue"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("ThreeMonthsOverdue") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property BeenAssistedThisYear() As Boolean
        Get
            If _oMyRow("BeenAssistedThisYear") Is DBNull.Value Then _oMyRow("BeenAssistedThisYear") = False
            Return CType(_oMyRow("BeenAssistedThisYear"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("BeenAssistedThisYear") = Value
            MarkDirty()
        End Set
    End Property

#End Region

    ''' <summary>
    ''' The column may be missing from the loaded table; then reads return False and writes are
    ''' ignored.
    ''' </summary>
    <AppType(AppTypes.CentralApp), ChangesData(True)> _
    Public Property IsHouseholdWithinCityLimits() As Boolean
        Get
            Dim bWithinCity As Boolean = False
            If oMyData.Columns.IndexOf("IsHouseholdWithinCityLimits") <> -1 Then
                If _oMyRow("IsHouseholdWithinCityLimits") Is DBNull.Value Then _oMyRow("IsHouseholdWithinCityLimits") = False
                bWithinCity = CType(_oMyRow("IsHouseholdWithinCityLimits"), Boolean)
            End If
            Return bWithinCity
        End Get
        Set(ByVal Value As Boolean)
            If oMyData.Columns.IndexOf("IsHouseholdWithinCityLimits") <> -1 Then
                _oMyRow("IsHouseholdWithinCityLimits") = Value
                MarkDirty()
            End If
        End Set
    End Property

#End Region

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
    Public Property FamilyDevelopmentMatrix() As DataTable
        Get
            Return _FDMatrixAssessmentList
        End Get
        Set(ByVal value As DataTable)
            ' The table is renamed before it is kept, so it carries a fixed name wherever it is
            ' used.
            value.TableName = "FDMatrixAssessmentList"
            _FDMatrixAssessmentList = value
        End Set
    End Property

    ''' <summary>
    ''' Default property indexed by table name. The getter returns Nothing for an unknown name. The
    ''' setter removes any table with the passed table's name and adds a Copy; the field keeps the
    ''' caller's table, so later edits to it are not in the dataset that SaveEAPApp sends.
    ''' </summary>
    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Default Public Property FamilyDevelopmentMatrixAssessment(ByVal TableName As String) As DataTable
        Get
            If _FDMatrixAssessmentDataset.Tables.Contains(TableName) Then
                _FDMatrixAssessment = _FDMatrixAssessmentDataset.Tables(TableName)
                Return _FDMatrixAssessment
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As DataTable)
            If _FDMatrixAssessmentDataset.Tables.Contains(TableName) Then
                _FDMatrixAssessmentDataset.Tables.Remove(value.TableName)
            End If
            _FDMatrixAssessmentDataset.Tables.Add(value.Copy)
            _FDMatrixAssessment = value
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property FamilyDevelopmentActionPlan() As DataTable
        Get
            Return _FDActionPlan
        End Get
        Set(ByVal Value As DataTable)
            Value.TableName = "FDActionPlan"
            _FDActionPlan = Value
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property FamilyDevelopmentActionPlanGoals(ByVal TableName As String) As DataTable
        Get
            ' DataTableCollection returns Nothing for an unknown name, so this getter does too.
            _FDActionPlanGoals = _FDActionPlanGoalsDataSet.Tables(TableName)
            Return _FDActionPlanGoals
        End Get
        Set(ByVal Value As DataTable)
            If _FDActionPlanGoalsDataSet.Tables.Contains(TableName) Then
                _FDActionPlanGoalsDataSet.Tables.Remove(Value.TableName)
            End If
            _FDActionPlanGoalsDataSet.Tables.Add(Value.Copy)
            _FDActionPlanGoals = Value
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property FamilyDevelopmentActionPlanNotes(ByVal TableName As String) As DataTable
        Get
            ' Same pattern as the goals property: indexed by name, Nothing when absent, and a Copy
            ' stored on set.
            _FDActionPlanNotes = _FDActionPlanNotesDataSet.Tables(TableName)
            Return _FDActionPlanNotes
        End Get
        Set(ByVal Value As DataTable)
            If _FDActionPlanNotesDataSet.Tables.Contains(TableName) Then
                _FDActionPlanNotesDataSet.Tables.Remove(Value.TableName)
            End If
            _FDActionPlanNotesDataSet.Tables.Add(Value.Copy)
            _FDActionPlanNotes = Value
        End Set
    End Property

    ''' <summary>
    ''' Friend so other classes in the assembly can run checks; Nothing until LoadFromDataSet
    ''' finishes.
    ''' </summary>
    Friend ReadOnly Property Validator() As AppValidationProvider
        Get
            Return _oValidator
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Fetches the compressed application bytes from the service by key and loads them. When
    ''' offline it throws IsNotOnlineException before calling the service; when the service returns
    ''' Nothing, the Finally block throws an exception whose message starts with POSSIBLEBADKEY and
    ''' names the key.
    ''' </summary>
    Public Sub LoadExisting(ByVal nApplicationKey As Integer)
        Dim byData As Byte() = Nothing
        Try
            If _bIsOnline = False Then Throw New IsNotOnlineException()
            byData = RIAAWServiceProxy.GetApplicationData(nApplicationKey)
            LoadExisting(byData)
        Finally
            If byData Is Nothing Then
                Throw New Exception("POSSIBLEBADKEY: GetApplicationData returned nothing for the application key " & CType(nApplicationKey, String))
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Reads the file's bytes, then opens and keeps a FileStream on it with FileShare.None as a
    ''' lock, loads the data, marks the object as saved locally, and reads the three
    ''' family-development companion files whose names come from _FDFileName.
    ''' </summary>
    Public Sub LoadExisting(ByVal sFileName As String)
        Dim byData As Byte()
        Try
            byData = Normetra.Utils.FileSystem.GetFileData(sFileName)
            ' OpenOrCreate with read access; the stream is held, not read, until Close, Delete,
            ' Dispose or SaveEAPApp closes it.
            _oStream = New FileStream(sFileName, FileMode.OpenOrCreate, FileAccess.Read, FileShare.None)
            LoadExisting(byData)
            _bIsSavedLocal = True

            _FDFileName = sFileName.Substring(0, sFileName.Length - 5)
            Dim sFullFileName As String = _FDFileName + "FDMA.riaa"
            byData = Normetra.Utils.FileSystem.GetFileData(sFullFileName)
            _FDMatrixAssessmentDataset = Normetra.Utils.Compression.DecompressDataSet(byData)

            sFullFileName = _FDFileName + "FDAPG.riaa"
            byData = Normetra.Utils.FileSystem.GetFileData(sFullFileName)
            _FDActionPlanGoalsDataSet = Normetra.Utils.Compression.DecompressDataSet(byData)

            sFullFileName = _FDFileName + "FDAPN.riaa"
            byData = Normetra.Utils.FileSystem.GetFileData(sFullFileName)
            _FDActionPlanNotesDataSet = Normetra.Utils.Compression.DecompressDataSet(byData)
        Finally
            byData = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Replaces the dataset with the decompressed bytes and adds any of the listed columns the data
    ''' lacks, so property getters that index those columns find them. An Application table with no
    ''' rows throws. LoadFromDataSet then runs with default identity and year 0, which keeps the
    ''' stored program year.
    ''' </summary>
    Private Sub LoadExisting(ByRef bData() As Byte)
        ' The old dataset is cleared before the new one replaces it.
        If oMyDataSet IsNot Nothing Then oMyDataSet.Clear()
        oMyDataSet = Normetra.Utils.Compression.DecompressDataSet(bData)

        If oMyDataSet.Tables("Application").Columns.Contains("UtilityProviders") = False Then
            oMyDataSet.Tables("Application").Columns.Add("UtilityProviders", Type.GetType("System.String"))
        End If
        If oMyDataSet.Tables("Application").Columns.Contains("SalvationArmy") = False Then
            oMyDataSet.Tables("Application").Columns.Add("SalvationArmy", Type.GetType("System.Boolean"))
        End If
        If oMyDataSet.Tables("Application").Columns.Contains("EF_SP") = False Then
            oMyDataSet.Tables("Application").Columns.Add("EF_SP", Type.GetType("System.Boolean"))
        End If
        If oMyDataSet.Tables("Application").Columns.Contains("PrevAppKey") = False Then
            oMyDataSet.Tables("Application").Columns.Add("PrevAppKey", Type.GetType("System.Int32"))
        End If

        If oMyDataSet.Tables("Members").Columns.Contains("EMailAddress") = False Then
            oMyDataSet.Tables("Members").Columns.Add("EMailAddress", Type.GetType("System.String"))
        End If

        oMyData = oMyDataSet.Tables("Application")

        If oMyData.Rows.Count = 0 Then
            Throw New Exception("No application with this key")
        End If

        _oMyRow = oMyData.Rows(0)

        LoadFromDataSet("", "", "", #1/1/1900#, 0, "", "", 0)
    End Sub


#Region " Property Changed Event "
        ''' <summary>
        ''' Runs for each property-changed notice from the base class. Through reflection it reads
        ''' the property's AppType: an edit to a CentralApp property sets the central status to
        ''' approved and raises the event, and an edit to an EAPApp property moves a not-applying
        ''' EAP status to incomplete. ChangesData(True) then sets _bNeedsToSave. For example,
        ''' editing SchoolName approves the central status and marks the application unsaved.
        ''' </summary>
        Private Sub HandlePropertyChanged(ByVal PropertyName As String) Handles Me.ObjectPropertyChanged
            Dim appType As AppTypes
            Dim appTypeAttr As AppTypeAttribute
            Dim changeAttr As ChangesDataAttribute
            Dim ex As Exception
            Try
                ' The two status properties are skipped by name, in any letter case, so setting a
                ' status does not change it again here.
                If PropertyName.ToLower <> "centralappstatus" And PropertyName.ToLower <> "eapstatus" Then
                    ' GetMember returns every member with that name and the first is used; a
                    ' property without AppType leaves the attribute Nothing, and the failure ends
                    ' the handler before the ChangesData check, inside the empty Catch.
                    appTypeAttr = CType(System.Attribute.GetCustomAttribute(GetType(Application).GetMember(PropertyName)(0), GetType(AppTypeAttribute)), AppTypeAttribute)
                    appType = appTypeAttr.AppType
                    Select Case appType
                        Case AppTypes.CentralApp
                            ' Written straight into the row, not through the CentralAppStatus
                            ' setter, so no further property-changed notice is raised here.
                            If _oMyRow("CentralAppStatus") <> _nCentralApproved Then
                                _oMyRow("CentralAppStatus") = _nCentralApproved
                                RaiseEvent CentralAppStatusChanged()
                            End If
                        Case AppTypes.EAPApp
                            If _oMyRow("EAPApplicationStatus") = _nEAPNotApplyingFor Then
                                _oMyRow("EAPApplicationStatus") = _nEAPIncomplete
                            End If
                    End Select
                    changeAttr = CType(System.Attribute.GetCustomAttribute(GetType(Application).GetMember(PropertyName)(0), GetType(ChangesDataAttribute)), ChangesDataAttribute)
                    If Not changeAttr Is Nothing AndAlso changeAttr.ChangesData Then
                        _bNeedsToSave = True
                    End If
                End If
            Catch ex
            End Try
        End Sub
#End Region

#Region " Validation Methods Using Services "
        ''' <summary>
        ''' Asks the service for households that already list this SSN as a member. It returns an
        ''' empty string when offline or when no rows come back, otherwise a message with one block
        ''' per household, full details for the user's agency and contact details for other
        ''' agencies.
        ''' </summary>
        Private Function CheckNewHOHAgainstMembers(ByVal sSSN As String, ByVal sFirstName As String, ByVal sLastName As String, ByVal DOB As Date, ByVal ProgramYear As Integer) As String
            If Not _bIsOnline Then Return ""

            Dim dt As DataTable = Nothing
            Dim oRow As DataRow
            Dim sMsg As String = ""
            Dim iCount, nApps As Integer

            Try
                dt = DeCompressDataTable(RIAAWServiceProxy.GetHOHByMembersSSN(sSSN,
                                               False, 0, ProgramYear))
                If Not dt Is Nothing AndAlso dt.Rows.Count Then
                    iCount = 0
                    sMsg = "There is a household member who has the same SSN that you have entered." _
                                     & vbCrLf & "They are a member of a household whose Head-of-Household is: "
                    nApps = dt.Rows.Count
                    For Each oRow In dt.Rows
                        iCount += 1
                        sMsg &= vbCrLf & vbCrLf
                        If nApps > 1 Then
                            sMsg &= "Application " _
                                 & iCount.ToString & " information:" _
                                 & vbCrLf
                        Else
                            sMsg &= "Application information:" _
                                 & vbCrLf
                        End If
                        If CBool(oRow!ForThisAgency) Then
                            sMsg &= FormatHOHInformation(oRow)
                        Else
                            sMsg &= FormatAgencyInformation(CInt(oRow!AgencyKey), CDate(oRow!dteApplication), CStr(oRow!AppStatus))
                        End If
                    Next
                End If

                Return sMsg
            Finally
                oRow = Nothing
                If Not dt Is Nothing Then
                    dt.Dispose()
                    dt = Nothing
                End If
            End Try
        End Function
        ''' <summary>
        ''' Returns the service's matching applications for the SSN as a table, or Nothing when the
        ''' service returns no data or the connection is missing.
        ''' </summary>
        Private Function CheckForPossibleImport(ByVal sSSN As String, ByVal ProgramYear As Integer) As DataTable
            Dim ba As Byte()
            Try
                ba = RIAAWServiceProxy.GetApplicationByHOH(sSSN, ProgramYear)
                If Not ba Is Nothing Then
                    Return Compression.DecompressDataTable(ba, "")
                Else
                    Return Nothing
                End If
            Catch ex As IsNotOnlineException
                Return Nothing
            Finally
                ba = Nothing
            End Try
        End Function
        ''' <summary>
        ''' Builds the duplicate-head-of-household message from the service's rows, the same way the
        ''' constructor does. bForThisAgency becomes True when any row belongs to the user's agency
        ''' and is never set back to False, so the caller should start it as False.
        ''' </summary>
        Private Function CheckNewHOH(ByVal sSSN As String, ByVal sFirstName As String, ByVal sLastName As String, ByVal DOB As Date, ByRef bForThisAgency As Boolean, ByVal ProgramYear As Integer) As String
            If Not _bIsOnline Then Return ""

            Dim dt As DataTable = Nothing
            Dim oRow As DataRow
            Dim sMsg As String = ""
            Dim sTmpMsg As String = ""
            Dim iCount, nApps As Integer

            Try
                dt = DeCompressDataTable(RIAAWServiceProxy.GetHOHBySSN(sSSN, True, 0, ProgramYear))
                If Not dt Is Nothing AndAlso dt.Rows.Count Then
                    sMsg = "There is a Head of Household with this SSN on "
                    nApps = dt.Rows.Count
                    If nApps = 1 Then
                        sMsg &= "another application."
                    Else
                        sMsg &= dt.Rows.Count.ToString & " other applications"
                    End If
                    iCount = 0
                    For Each oRow In dt.Rows
                        If CBool(oRow!ForThisAgency) Then bForThisAgency = True
                        iCount += 1
                        sMsg &= vbCrLf & vbCrLf
                        If nApps > 1 Then
                            sMsg &= "Application " _
                                 & iCount.ToString & " information:" _
                                 & vbCrLf
                        Else
                            sMsg &= "Application information:" _
                                 & vbCrLf
                        End If
                        If CBool(oRow!ForThisAgency) Then
                            sMsg &= FormatHOHInformation(oRow)
                        Else
                            sMsg &= FormatAgencyInformation(CInt(oRow!AgencyKey), CDate(oRow!dteApplication), CStr(oRow!AppStatus))
                        End If
                    Next
                End If
                Return sMsg
            Finally
                oRow = Nothing
                If Not dt Is Nothing Then
                    dt.Dispose()
                    dt = Nothing
                End If
            End Try
        End Function
        ''' <summary>
        ''' Loads the whole agency table, finds the owning agency by primary key, and writes the
        ''' application date, status text and that agency's contact, name, address and phone. The
        ''' EAPStatus parameter holds the status text shown to the user.
        ''' </summary>
        Private Function FormatAgencyInformation(ByVal AgencyKey As Integer, ByVal ApplicationDate As Date, ByVal EAPStatus As String) As String
            Dim sMsg As String = ""
            Dim ao(0) As Object
            Dim oAgency As New AlleRix.Agency
            Dim dtAgencies As DataTable = Nothing
            Dim oAgencyRow As DataRow

            Try
                oAgency.LoadExisting(False)
                dtAgencies = oAgency.ObjectData
                oAgency = Nothing
                ao(0) = AgencyKey
                oAgencyRow = dtAgencies.Rows.Find(ao)
                sMsg &= "This application was created by another agency." _
                                & vbCrLf & "Application Date: " & ApplicationDate.ToShortDateString _
                                & vbCrLf & "Application Status: " & EAPStatus
                sMsg &= vbCrLf & "For information please contact: "
                sMsg += vbCrLf + oAgencyRow!EAPContact
                sMsg += vbCrLf + oAgencyRow!AgencyName
                sMsg &= vbCrLf & FormatAddress(oAgencyRow!HouseNmbr, oAgencyRow!Address1, oAgencyRow!Address2, oAgencyRow!City, oAgencyRow!State, oAgencyRow!ZipCode, oAgencyRow!Zip4)
                sMsg &= vbCrLf & FormatPhone(oAgencyRow!PhoneArea, oAgencyRow!PhoneNmbr, oAgencyRow!PhoneExt)
                Return sMsg
            Finally
                oAgencyRow = Nothing
                If Not dtAgencies Is Nothing Then
                    dtAgencies.Dispose()
                    dtAgencies = Nothing
                End If
                If Not oAgency Is Nothing Then
                    oAgency.Dispose()
                    oAgency = Nothing
                End If
            End Try
        End Function
        ''' <summary>
        ''' Parenthesised area code, a seven-digit number split 3-4, and an extension prefixed with
        ''' "ext. " unless an "x" is already present: ("123", "4567890", "12") gives "(123)456-7890
        ''' ext. 12". Numbers of other lengths are copied as they are.
        ''' </summary>
        Private Function FormatPhone(Optional ByVal AreaCode As String = "", Optional ByVal PhoneNmbr As String = "", Optional ByVal Extension As String = "") As String
            Dim sMsg As String = ""
            If AreaCode.Length Then sMsg &= "(" & AreaCode & ")"
            If PhoneNmbr.Length Then
                If PhoneNmbr.Length = 7 Then
                    sMsg &= PhoneNmbr.Substring(0, 3) & "-" & PhoneNmbr.Substring(3, 4)
                Else
                    sMsg &= PhoneNmbr
                End If
            End If
            If Extension.Length Then
                If sMsg.Length Then sMsg &= " "
                If sMsg.IndexOf("x") = -1 Then sMsg &= "ext. "
                sMsg &= Extension
            End If
            Return sMsg
        End Function
        ''' <summary>
        ''' A numeric value goes through CInt and the mask, which restores a dropped leading zero:
        ''' "12345678" gives "012-34-5678". Text that is not numeric is returned unchanged.
        ''' </summary>
        Private Function FormatSSN(ByVal SSN As String) As String
            If IsNumeric(SSN) Then
                Return Format(CInt(SSN), "000-00-0000")
            Else
                Return SSN
            End If
        End Function

        ''' <summary>
        ''' Joins the parts into up to three lines, skipping empty parts. With parts H, A1, A2, C,
        ''' S, Z and Z4 the result is "H A1", then "A2", then "C, S  Z-Z4", with two spaces before
        ''' the zip code.
        ''' </summary>
        Private Function FormatAddress(Optional ByVal HouseNmbr As String = "", Optional ByVal Address1 As String = "", Optional ByVal Address2 As String = "", Optional ByVal City As String = "", Optional ByVal State As String = "", Optional ByVal ZipCode As String = "", Optional ByVal Zip4 As String = "") As String
            Dim sMsg As String = ""
            sMsg = HouseNmbr
            If Address1.Length Then
                If sMsg.Length Then sMsg &= " "
                sMsg &= Address1
            End If
            If Address2.Length Then
                If Address1.Length Then sMsg &= vbCrLf
                sMsg &= Address2
            End If
            If City.Length + State.Length + ZipCode.Length + Zip4.Length Then
                If sMsg.Length Then sMsg &= vbCrLf
                sMsg &= City
                If State.Length Then
                    If City.Length Then sMsg &= ", "
                    sMsg &= State
                End If
                If ZipCode.Length Then
                    If City.Length + State.Length Then sMsg &= "  "
                    sMsg &= ZipCode
                End If
                If Zip4.Length Then
                    If ZipCode.Length Then sMsg &= "-"
                    sMsg &= Zip4
                End If
            End If
            Return sMsg
        End Function
        ''' <summary>
        ''' Multi-line summary of a returned row: name, formatted SSN, date of birth, application
        ''' date, status and address.
        ''' </summary>
        Private Function FormatHOHInformation(ByRef oRow As DataRow) As String
            Dim sMsg As String = ""
            sMsg = ""
            sMsg += "HOH Name: " + oRow!HOHName
            sMsg &= vbCrLf & "HOH SSN: " & FormatSSN(oRow!HOHSSN)
            sMsg &= vbCrLf & "DOB: " & CDate(oRow!HOHDOB).ToShortDateString
            sMsg &= vbCrLf & "Application Date: " & CDate(oRow!dteApplication).ToShortDateString
            sMsg &= vbCrLf & "Application Status: " & oRow!AppStatus.ToString
            sMsg &= vbCrLf & "Address:"
            sMsg &= vbCrLf & FormatAddress(oRow!HouseNmbr, oRow!Address1, oRow!Address2, oRow!City, oRow!State, oRow!ZipCode, oRow!Zip4)
            Return sMsg
        End Function
#End Region

        ''' <summary>
        ''' Stores a string column and marks the application dirty, as the other setters do.
        ''' </summary>
        Private Sub SetStringValue(ByVal oRow As DataRow, ByVal sColumn As String, ByVal sValue As String)
            oRow(sColumn) = sValue
            MarkDirty()
        End Sub

#Region " Validation Wrappers "
        ''' <summary>
        ''' When the application has a non-empty ExceptionCode and the caller did not already pass
        ''' persistable True, the rule is recorded as both persistable and uploadable. A caller
        ''' passing persistable True keeps its own uploadable value.
        ''' </summary>
        Friend Overloads Function AssertRule(ByVal sRule As String, ByVal bCondition As Boolean, Optional ByVal bIsPersistable As Boolean = False, Optional ByVal bIsUploadable As Boolean = False, Optional ByVal sLongDescription As String = "", Optional ByVal sUniqueKey As String = "") As DataRow
            If Not bIsPersistable AndAlso Not IsNothing(ExceptionCode) AndAlso ExceptionCode <> "" Then
                bIsPersistable = True
                bIsUploadable = True
            End If
            Return MyBase.AssertRule(sRule, bCondition, bIsPersistable, bIsUploadable, sLongDescription, sUniqueKey)
        End Function
        ''' <summary>
        ''' Shadows the base method and passes straight through to it.
        ''' </summary>
        Public Shadows Function GetBrokenRule(ByVal sRule As String, Optional ByVal sUniqueKey As String = "") As DataRow
            Return MyBase.GetBrokenRule(sRule, sUniqueKey)
        End Function
#End Region

#Region " Load "
        ''' <summary>
        ''' Shared end of every load. Order matters: counties and sponsored programs, the county
        ''' adder, missing columns, lookup lists, the key's autoincrement and program year, then the
        ''' child collections, the vendor flag, users, poverty guidelines and matrix, the counts,
        ''' the permission flags and finally the validator.
        ''' </summary>
        Private Sub LoadFromDataSet(Optional ByVal sSSN As String = "", Optional ByVal sFirstName As String = "", Optional ByVal sLastName As String = "", Optional ByVal DOB As Date = #1/1/1900#, Optional ByVal nProgramType As Integer = 0, Optional ByVal sMidInitial As String = "", Optional ByVal sSuffix As String = "", Optional ByVal ProgramYear As Integer = Nothing)
            _oAgencyCounties.LoadExisting(False)
            'For the Agency_Vendor_SponsoredProgram table, I don't want to load all the clients' Vendors. 
            'I just want the Agencies'.
            _oAgencyVendorSponsoredPrograms.LoadExisting(False)
            'before we need to set the county adder from the county key 
            If _oMyRow("CountyKey") Is DBNull.Value Then
                ' A null county leaves _nCounty at 0 and skips the adder; a stored county sets the
                ' adder from the county table.
                _nCounty = 0
            Else
                _nCounty = _oMyRow("CountyKey")
                SetCountyRegionalDifferenceAdder()
            End If

            ' Columns the property getters index are added when the loaded table lacks them.
            If Not oMyData.Columns.Contains("WaterBenefitAmount2") Then
                oMyData.Columns.Add("WaterBenefitAmount2", GetType(Decimal))
                oMyData.Columns("WaterBenefitAmount2").DefaultValue = 0.0
            End If

            If Not oMyData.Columns.Contains("dteWaterService2") Then
                Dim dc As New Data.DataColumn
                dc.ColumnName = "dteWaterService2"
                dc.DataType = GetType(Date)
                dc.DefaultValue = #1/1/1900#
                oMyData.Columns.Add(dc)
            End If

            If Not oMyData.Columns.Contains("ProgramYear") Then
                oMyData.Columns.Add("ProgramYear", GetType(Integer))
                oMyData.Columns("ProgramYear").DefaultValue = _ProgramYears.ProgramYearFromDate(oMyData.Rows(0)("dteApplication"))
            End If

            ' Second and later calls on the same object skip the heavy lists; only the denial
            ' reasons are rebuilt.
            SetupLists()

            ' Rows added to the Application table get keys -1, -2 and so on, matching the unsaved
            ' -1 that ApplicationKeyDisplay shows as blank.
            With oMyData.Columns("ApplicationKey")
                .AutoIncrement = True
                .AutoIncrementSeed = -1
                .AutoIncrementStep = -1
            End With
            ' Integer Nothing is 0, so a year of 0 keeps the row's stored value; any other year
            ' overwrites it.
            If ProgramYear <> Nothing Then _oMyRow("ProgramYear") = ProgramYear
            _ProgramYear = _oMyRow("ProgramYear")

            ' The first load creates each collection; later loads refill the same instances, so
            ' references held elsewhere and the WithEvents handlers stay valid after a reload.
            If _oMembers Is Nothing Then
                _oMembers = New Members(oMyDataSet.Tables("Members"), oMyDataSet.Tables("IncomeTypes"), Me, sSSN, sFirstName, sLastName, DOB, nProgramType, sMidInitial, sSuffix)
            Else
                _oMembers.Load(oMyDataSet.Tables("Members"), oMyDataSet.Tables("IncomeTypes"), Me)
            End If
            If _oIncomeDetails Is Nothing Then
                _oIncomeDetails = New IncomeDetails(oMyDataSet.Tables("IncomeDetails"), Me, _oMembers, oMyDataSet.Tables("IncomeTypes"), oMyDataSet.Tables("IncomePeriods"), oMyDataSet.Tables("IncomeCodes"))
            Else
                _oIncomeDetails.Load(oMyDataSet.Tables("IncomeDetails"), Me, Members, oMyDataSet.Tables("IncomeTypes"), oMyDataSet.Tables("IncomePeriods"), oMyDataSet.Tables("IncomeCodes"))
            End If

            ' Notes, actions, referrals and claims are cleared before being refilled from the new
            ' tables.
            If _oNotes Is Nothing Then
                _oNotes = New Notes(oMyDataSet.Tables("Notes"), Me)
            Else
                _oNotes.Clear()
                _oNotes.Load(oMyDataSet.Tables("Notes"), Me)
            End If
            If _oActions Is Nothing Then
                _oActions = New Actions(oMyDataSet.Tables("Actions"), Me)
            Else
                _oActions.Clear()
                _oActions.Load(oMyDataSet.Tables("Actions"), Me)
            End If
            If _oReferrals Is Nothing Then
                _oReferrals = New Referrals(oMyDataSet.Tables("Referrals"), Me)
            Else
                _oReferrals.Clear()
                _oReferrals.Load(oMyDataSet.Tables("Referrals"), Me)
            End If
            If _oClaims Is Nothing Then
                _oClaims = New Claims(oMyDataSet.Tables("Claims"), Me)
            Else
                _oClaims.Clear()
                _oClaims.Load(oMyDataSet.Tables("Claims"), Me)
            End If

            ' Only a positive electric vendor key refreshes the sponsored flag; otherwise the flag
            ' keeps its previous value.
            If ElectricEAPVendorKey > 0 Then
                UpdateHasVendorSponsored(ElectricEAPVendorKey)
            End If

            If _oTrashStickers Is Nothing Then
                _oTrashStickers = New TrashStickers(oMyDataSet.Tables("TrashStickers"), Me)
            Else
                _oTrashStickers.Load(oMyDataSet.Tables("TrashStickers"), Me)
            End If

            oUsers = New RIAAUser.UserSupport
            oUsers.LoadExisting(False)
            If _oPovGuide Is Nothing Then _oPovGuide = New SyraBex.PovGuidelines
            _oPovGuide.LoadExisting(False)
            ' An existing matrix, such as one created early through the Matrix property, has
            ' calculation re-enabled instead of being replaced.
            If _oMatrix Is Nothing Then
                _oMatrix = New Matrix(Me, False)
            Else
                _oMatrix.SkipCalculation = False
            End If
            ' Runs after the matrix exists, because CalculateCounts exits early while either the
            ' members or the matrix is Nothing.
            CalculateCounts()
            Dim oAgency As New AlleRix.Agency
            Dim dv As DataView
            Dim datFiscalStart As Date
            oAgency.LoadExisting(False)
            dv = New DataView(oAgency.ObjectData)
            Try
                dv.RowFilter = "AgencyKey = " & oUser.ActAsAgencyKey
                ' When the acting agency is found and the application date is before its fiscal
                ' start, both sections are locked and deletion is refused whatever the user's
                ' rights; otherwise, or when the agency is not found, the user's rights decide.
                If dv.Count > 0 Then
                    datFiscalStart = dv(0).Row("dteFiscalStart")
                    'Me should be limited to app date > datFiscalStart
                    If ApplicationDate < datFiscalStart Then
                        _bIsEAPReadonly = True
                        _bIsCIReadonly = True
                        _bCanEAPDelete = False
                        _bCanCIDelete = False
                    Else
                        _bIsEAPReadonly = Not oUser.CanDoThis(RIAAFunctions.EditApplications)
                        _bIsCIReadonly = Not oUser.CanDoThis(RIAAFunctions.EditCIApplications)
                        _bCanEAPDelete = oUser.CanDoThis(RIAAFunctions.DeleteEAPApplications)
                        _bCanCIDelete = oUser.CanDoThis(RIAAFunctions.DeleteCIApplications)
                    End If
                Else
                    _bIsEAPReadonly = Not oUser.CanDoThis(RIAAFunctions.EditApplications)
                    _bIsCIReadonly = Not oUser.CanDoThis(RIAAFunctions.EditCIApplications)
                    _bCanEAPDelete = oUser.CanDoThis(RIAAFunctions.DeleteEAPApplications)
                    _bCanCIDelete = oUser.CanDoThis(RIAAFunctions.DeleteCIApplications)
                End If
            Finally
                If Not dv Is Nothing Then
                    dv.Dispose()
                    dv = Nothing
                End If
                If Not oAgency Is Nothing Then
                    oAgency.Dispose()
                    oAgency = Nothing
                End If
            End Try
            ' Created last, so every guarded setter used during the load above skips validation.
            _oValidator = New AppValidationProvider(Me)
        End Sub

#Region " Lookup Table Setup "
        ''' <summary>
        ''' Fills the lookup lists. bSetupDone is a Static local in an instance method, so it is
        ''' kept per object: the category views, actions, genders and applied-at codes are built
        ''' once per object, while the denial-reason table is rebuilt on every call.
        ''' </summary>
        Private Sub SetupLists()
            Dim oRow As DataRow
            Dim oRowView As DataView
            Dim oRow2 As DataRow
            Static bSetupDone As Boolean = False
            Try
                If Not bSetupDone Then
                    _oFundSrc.LoadExisting(False)

                    _oPossibleInsuranceTypes = _oCodes.ObjectData(Codes.CodeCategories.InsuranceTypes)
                    _oPossibleRaceTypes = _oCodes.ObjectData(Codes.CodeCategories.RaceCodes)
                    _oPossibleEthnicityTypes = _oCodes.ObjectData(Codes.CodeCategories.Ethnicity)
                    _oPossibleDwellingTypes = _oCodes.ObjectData(Codes.CodeCategories.EAPDwellingTypes)
                    _oPossibleReferralTypes = _oCodes.ObjectData(Codes.CodeCategories.Refer)
                    _oPossibleOwnershipTypes = _oCodes.ObjectData(Codes.CodeCategories.EAPOwnerShip)
                    _opossibleHeatFuelTypes = _oCodes.ObjectData(Codes.CodeCategories.Fuel)
                    _opossiblePrimaryCoolingTypes = _oCodes.ObjectData(Codes.CodeCategories.CoolingSources)
                    _oPossibleEAPApplicationStatusTypes = _oCodes.ObjectData(Codes.CodeCategories.EAPApplicationStatus)
                    _oPossibleSummerCoolApplicationStatusTypes = _oCodes.ObjectData(Codes.CodeCategories.SummerCoolApplicationStatus)
                    _oPossibleSummerFillAPplicationStatusTypes = _oCodes.ObjectData(Codes.CodeCategories.SummerFillApplicationStatus)
                    _oPossibleLocalFundApplicationStatusTypes = _oCodes.ObjectData(Codes.CodeCategories.LocalFundApplicationStatus)
                    _oPossibleRelationshipTypes = _oCodes.ObjectData(Codes.CodeCategories.Relationship)
                    _oPossibleFamilyTypes = _oCodes.ObjectData(Codes.CodeCategories.Family)
                    _oPossibleOwnerInfo = _oCodes.ObjectData(Codes.CodeCategories.CentralAppOwnership)
                    _oPossibleCIDwellingType = _oCodes.ObjectData(Codes.CodeCategories.CentralAppDwelling)
                    _oPossibleEdTypes = _oCodes.ObjectData(Codes.CodeCategories.CentralEdTypes)
                    _oPossibleClaimTypes = _oCodes.ObjectData(Codes.CodeCategories.ClaimTypes)
                    _oPossibleClaimStatus = _oCodes.ObjectData(Codes.CodeCategories.ClaimStatus)
                    _oPossibleReferralOptions = _oCodes.ObjectData(Codes.CodeCategories.ReferralOptions)
                    _oPossibleLanguages = _oCodes.ObjectData(Codes.CodeCategories.Languages)

                    'need to load up full Actions list
                    _oPossibleActions = _oAgencyActions.GetActiveAgencyActions

                    ' Fixed gender choices F, M and an empty code for Unknown.
                    _oPossiblegenders = New DataTable
                    With _oPossiblegenders
                        .Columns.Add("Gender", GetType(String))
                        .Columns.Add("GenderDescription", GetType(String))
                        oRow = .NewRow
                        oRow("Gender") = "F"
                        oRow("GenderDescription") = "Female"
                        .Rows.Add(oRow)
                        oRow = .NewRow
                        oRow("Gender") = "M"
                        oRow("GenderDescription") = "Male"
                        .Rows.Add(oRow)
                        oRow = .NewRow
                        oRow("Gender") = ""
                        oRow("GenderDescription") = "Unknown"
                        .Rows.Add(oRow)
                    End With

                    ' Fixed applied-at codes MAIL, HOME and OFFC plus a blank entry, which the
                    ' constructors use as the default.
                    _oPossibleAppliedAt = New DataTable
                    With _oPossibleAppliedAt
                        .Columns.Add("AppliedAt", GetType(String))
                        .Columns.Add("AppliedAtDescription", GetType(String))
                        oRow = .NewRow
                        With oRow
                            .Item("AppliedAt") = "MAIL"
                            .Item("AppliedAtDescription") = "Mail"
                        End With
                        .Rows.Add(oRow)
                        oRow = .NewRow
                        With oRow
                            .Item("AppliedAt") = "HOME"
                            .Item("AppliedAtDescription") = "Home"
                        End With
                        .Rows.Add(oRow)
                        oRow = .NewRow
                        With oRow
                            .Item("AppliedAt") = "OFFC"
                            .Item("AppliedAtDescription") = "Office"
                        End With
                        .Rows.Add(oRow)
                        oRow = .NewRow
                        With oRow
                            .Item("AppliedAt") = ""
                            .Item("AppliedAtDescription") = ""
                        End With
                        .Rows.Add(oRow)
                    End With
                End If

                ' ToTable copies the view so the blank row can be inserted without touching the
                ' shared code data.
                oRowView = _oCodes.ObjectData(Codes.CodeCategories.DenialReason)
                With oRowView
                    _oPossibleDenialReasons = .ToTable
                End With
                oRow2 = _oPossibleDenialReasons.NewRow
                With oRow2
                    .Item("CodeKey") = "-1"
                    .Item("CodeDescription") = " "
                End With
                _oPossibleDenialReasons.Rows.InsertAt(oRow2, 0)
            Finally
                oRow = Nothing
            End Try
            ' Reached only when nothing above threw, so a failed first setup is retried on the
            ' next call.
            bSetupDone = True
        End Sub
#End Region

#End Region


#Region "Methods"

    ''' <summary>
    ''' Recounts the household. It exits while the members or the matrix is still Nothing, as during
    ''' loading. The loop skips any member flagged IsHOH and the head of household is counted once
    ''' from _oHOH: with the head aged 65 among members aged 1, 4 and 17, the household is 4, ages
    ''' 0-2 give 1, 3-5 give 1, 0-5 give 2, 0-18 give 3, and elderly gives 1.
    ''' </summary>
    Friend Sub CalculateCounts()
        Dim nMemberAge As Integer
        Dim oMember As Member

        If _oMembers Is Nothing Then Exit Sub
        If _oMatrix Is Nothing Then Exit Sub

        Try
            _nCount0_18 = 0
            _nCount0_2 = 0
            _nCount0_5 = 0
            _nCount3_5 = 0
            _nCountDisabled = 0
            _nCountElderly = 0
            _nCountInHousehold = 0
            _nCountNativeAmerican = 0
            _nCountVeterans = 0

            ' The household size is the collection count; the age and status counts below are
            ' rebuilt from zero on each call.
            _nCountInHousehold = _oMembers.Count

            For Each oMember In _oMembers
                If Not oMember.IsHOH Then
                    nMemberAge = Convert.ToInt32(oMember.Age)
                    If oMember.Disabled Then _nCountDisabled += 1
                    If oMember.Veteran Then _nCountVeterans += 1
                    If nMemberAge >= 60 Then _nCountElderly += 1
                    If nMemberAge <= 2 Then _nCount0_2 += 1
                    If nMemberAge >= 3 AndAlso nMemberAge <= 5 Then _nCount3_5 += 1
                    If nMemberAge <= 5 Then _nCount0_5 += 1
                    If nMemberAge <= 18 Then _nCount0_18 += 1
                End If
            Next

            nMemberAge = Convert.ToInt32(_oHOH.Age)
            If _oHOH.Disabled Then _nCountDisabled += 1
            If _oHOH.Veteran Then _nCountVeterans += 1
            If nMemberAge >= 60 Then _nCountElderly += 1
            If nMemberAge <= 2 Then _nCount0_2 += 1
            If nMemberAge >= 3 AndAlso nMemberAge <= 5 Then _nCount3_5 += 1
            If nMemberAge <= 5 Then _nCount0_5 += 1
            If nMemberAge <= 18 Then _nCount0_18 += 1

        Finally
            oMember = Nothing
        End Try

        ' After the recount the application is marked dirty and the matrix recalculated from the
        ' new counts.
        MarkDirty()

        Matrix.RecalcMatrix(False)

    End Sub
    ''' <summary>
    ''' Saves the application. It packs the dataset with the current matrix and broken rules, then
    ''' either uploads it when online and reloads from the server's answer, or writes it and the
    ''' family-development tables to local .riaa files. Online, errors and unacknowledged warnings
    ''' block the upload; on the local path only non-persistable rules block. A lost connection
    ''' during upload falls through to the local path.
    ''' </summary>
    Public Sub SaveEAPApp()
        Dim bOnline As Boolean
        Dim bSaveFailed As Boolean
        Dim bNotOnline As Boolean
        Dim baAppFile As Byte()
        Dim baResult As Byte() = Nothing
        Dim dtBrokenRules As DataTable = Nothing
        Dim oBRIcon As MessageBoxIcon

        Dim ds As DataSet = Nothing

        Dim gFileName As Guid

        Dim sBRTitle As String = ""
        Dim sBRDescriptions As String = ""

        oBRIcon = MessageBoxIcon.Information

        ' ForceOffLine is checked again here, so a user who switched to offline after loading
        ' saves locally.
        If _bIsOnline AndAlso Not (oUser.ForceOffLine) Then
            bOnline = True
        Else
            bOnline = False
        End If

        Dim bMatrixPointsBenRegTakenOfflineError As Boolean = False
        Dim sMismatchDetails As String = ""

        ' Releases the file lock first so a local save can overwrite the file and a server save
        ' can delete it.
        If Not _oStream Is Nothing Then _oStream.Close() : _oStream = Nothing

        ' Tables("BrokenRules") is Nothing when absent; an earlier copy is removed so the current
        ' rules can be added below.
        If Not oMyDataSet.Tables("BrokenRules") Is Nothing Then

            oMyDataSet.Tables.Remove("BrokenRules")

        End If

        ' A DataTable can belong to only one DataSet, so the matrix table is detached from its own
        ' set, renamed CurrentMatrix and added; after the first save it stays in the dataset.
        If Not oMyDataSet.Tables.Contains("CurrentMatrix") Then

            Dim dtCurrentMatrix As DataTable = Matrix.ObjectData

            If Not dtCurrentMatrix.DataSet Is Nothing Then

                dtCurrentMatrix.DataSet.Tables.Remove(dtCurrentMatrix)

            End If

            dtCurrentMatrix.TableName = "CurrentMatrix"

            oMyDataSet.Tables.Add(dtCurrentMatrix)

        End If

        Try

            ' A copy of the current rules travels with the application data under the name
            ' BrokenRules.
            dtBrokenRules = oBrokenRules.Copy
            dtBrokenRules.TableName = "BrokenRules"

            oMyDataSet.Tables.Add(dtBrokenRules)

            ' Compressed once with its schema; the same bytes go to the server or to the local
            ' file.
            baAppFile = Normetra.Utils.Compression.CompressDataSet(oMyDataSet, XmlWriteMode.WriteSchema)

            If bOnline Then

                ' Errors and unacknowledged warnings only build up a message here; a non-empty
                ' message skips the upload.
                If HasNonUploadableBrokenRules Then
                    sBRDescriptions = sBRDescriptions _
                        & vbCrLf _
                        & "ERROR: This application has errors that prevent it from being saved.  " _
                        & "Please correct these errors and then save the application.  " _
                        & "The errors are described in detail in the at the bottom of the application screen." _
                        & vbCrLf
                End If

                If HasNonAcknowledgedUploadableBrokenRules Then
                    sBRDescriptions = sBRDescriptions _
                        & vbCrLf _
                        & "WARNING: This application has unacknowledged warnings that prevent it from being saved.  " _
                        & "Please acknowledge these warnings and then save the application.  " _
                        & "The warnings are described in detail in the at the bottom of the application screen, " _
                        & "checking the checkbox of the warning will acknowledge the warning." _
                        & vbCrLf
                End If

                If sBRDescriptions.Length = 0 Then

                    Try

                        ' The application is sent first; the family-development tables follow only
                        ' if that call did not throw.
                        baResult = RIAAWServiceProxy.SaveApplication(baAppFile)

                        For Each vTable As DataTable In _FDMatrixAssessmentDataset.Tables
                            FDservice.SaveFDMatrixAssessment(vTable)
                        Next

                        For Each vTable As DataTable In _FDActionPlanGoalsDataSet.Tables
                            FDservice.UpdateActionPlanGoals(vTable)
                        Next

                        For Each vTable As DataTable In _FDActionPlanNotesDataSet.Tables
                            FDservice.UpdateActionPlanNotes(vTable)
                        Next

                        ' Stored: the next save sends none of them again, and they are read back from
                        ' the service with the keys it gave them, as the claims are.
                        _FDMatrixAssessmentDataset.Tables.Clear()
                        _FDActionPlanGoalsDataSet.Tables.Clear()
                        _FDActionPlanNotesDataSet.Tables.Clear()


                    Catch ex As IsNotOnlineException

                        bNotOnline = True

                    Catch ex As Exception

                        ' Server errors are recognised by text in the message: "Instantiating"
                        ' becomes a retry message, "Concurrency_c" and "Concurrency_d" become
                        ' ConcurrencyException with False and True, and anything else is thrown
                        ' again.
                        If ex.Message.IndexOf("Instantiating") <> -1 Then

                            Throw New ApplicationException("Unable to save application, please try again.")

                        ElseIf ex.Message.IndexOf("Concurrency_c") <> -1 Then

                            Throw New ConcurrencyException(False)

                        ElseIf ex.Message.IndexOf("Concurrency_d") <> -1 Then

                            Throw New ConcurrencyException(True)

                        Else

                            Throw ex

                        End If

                    End Try
                    ' bNotOnline means the upload found no connection; then nothing is
                    ' decompressed and the local path below runs.
                    If Not bNotOnline Then

                        ds = Normetra.Utils.Compression.DecompressDataSet(baResult)

                        ' On success the server answers with the saved application, several
                        ' tables; on refusal it answers with a single broken-rules table. The
                        ' table count tells the two apart.
                        If ds.Tables.Count > 1 Then

                            _bIsNew = False

                            _bEditMode = False

                            ' Collections are emptied before LoadExisting refills them from the
                            ' returned data, which carries the server-assigned keys.
                            Claims.Clear()
                            Referrals.Clear()
                            Actions.Clear()

                            LoadExisting(baResult)

                            ' Old rules are dropped, and the flag makes the validation run that
                            ' starts next mark every rule it raises as acknowledged.
                            oBrokenRules.Rows.Clear()

                            AcknowledgeAllBrokenRules = True

                            StartValidation()

                            sBRDescriptions = "This application was successfully saved to the central server."
                            sBRTitle = "Save Complete"
                            oBRIcon = MessageBoxIcon.Asterisk
                            bSaveFailed = False

                            ' A successful upload removes the local copy and clears the names, so
                            ' a later local save generates a new file name.
                            If _bIsSavedLocal Then

                                File.Delete(_sFileName)
                                File.Delete(_FDFileName)
                                _sFileName = String.Empty
                                _FDFileName = String.Empty

                            End If

                            _bNeedsToSave = False

                        Else

                            ' The server's rules replace the local ones; the first row not marked
                            ' IsUploadable ends the save at once with an exception that quotes
                            ' that rule's description.
                            oBrokenRules = Normetra.Utils.Compression.DecompressDataTable(baResult, String.Empty)

                            sBRDescriptions = "Additional problems were found when attempting to save the application to the central server.  Resolve these problems and resave the application."

                            For Each erow As Object In oBrokenRules.Rows

                                If Not erow("IsUploadable") Then

                                    sBRDescriptions = erow("Status") & ": " _
                                        & "This application has errors that prevent it from being saved.  " _
                                        & vbCrLf _
                                        & vbLf _
                                        & "~> " & erow("RuleDesc") _
                                        & vbCrLf _
                                        & vbLf _
                                        & "Please correct these errors and then save the application.  " _
                                        & vbCrLf _
                                        & "The errors are described in detail at the bottom of the application screen." _
                                        & vbCrLf
                                    sBRTitle = "Unable to Save"
                                    oBRIcon = MessageBoxIcon.Error
                                    bSaveFailed = True

                                    Throw New RIAAInformationException(sBRDescriptions, _
                                        sBRTitle, oBRIcon, True)

                                End If

                            Next

                            sBRTitle = "Unable to Save"
                            oBRIcon = MessageBoxIcon.Error
                            bSaveFailed = True

                            ' Looks for the matrix points and regular benefit mismatch rule and
                            ' keeps its long description.
                            For Each dRow As DataRow In oBrokenRules.Rows

                                If dRow.Item("RuleDesc") = "Matrix Points/EAP Regular Benefit don't match." Then

                                    bMatrixPointsBenRegTakenOfflineError = True
                                    sMismatchDetails = CType(dRow.Item("LongDesc"), String)

                                End If

                            Next
                            If bMatrixPointsBenRegTakenOfflineError Then

                                Try

                                    ' The details add the client's own points, regular benefit,
                                    ' agency, head of household, income and poverty amounts, and
                                    ' go into a RIAALogInfoException that is thrown and caught
                                    ' right here, so the save still ends with the general failure
                                    ' message.
                                    sMismatchDetails &= vbCrLf & vbCrLf & "The client calculated the following: " & vbCrLf _
                                        & "Matrix Points: " & MatrixPoints.ToString() & vbCrLf _
                                        & "EAP Regular Benefit: $" & BenefitRegular.ToString() & vbCrLf _
                                        & vbCrLf _
                                        & "Application info:" & vbCrLf _
                                        & "Agency: " & oUser.ActAsAgencyKey.ToString() & " ~ " & oUser.ActAsAgencyName & vbCrLf _
                                        & "HOH Name: " & HOH.FullName & vbCrLf _
                                        & "Application Number: " & HOH.ApplicationKey & vbCrLf _
                                        & "Annual Income: $" & AnnualIncome.ToString() & vbCrLf _
                                        & "Family Poverty Amount: $" & _nLastPovertyPerFamilyAmount.ToString() & vbCrLf _
                                        & "Family Poverty Amount: $" & _nLastPovertyPerPersonAmount.ToString()

                                    Throw New RIAALogInfoException("Matrix Points/EAP Regular Benefit don't match.", _
                                                                   sMismatchDetails)

                                Catch ex As RIAALogInfoException

                                End Try

                            End If

                        End If

                    End If

                Else

                    ' Local errors or unacknowledged warnings blocked the upload before it was
                    ' attempted.
                    sBRTitle = "Unable to Save"
                    oBRIcon = MessageBoxIcon.Error
                    bSaveFailed = True

                End If

            End If

            ' Reached when offline from the start, or when the upload found no connection.
            If Not bOnline Or bNotOnline Then

                ' On the local path only non-persistable rules block; warnings do not.
                If HasNonPersistableBrokenRules Then

                    sBRDescriptions = sBRDescriptions _
                        & vbCrLf _
                        & "ERROR: This application has errors that prevent it from being saved.  " _
                        & "Please correct these errors and then save the application.  " _
                        & "The errors are described in detail in the at the bottom of the application screen." _
                        & vbCrLf

                    sBRTitle = "Unable to Save"
                    oBRIcon = MessageBoxIcon.Error
                    bSaveFailed = True

                Else

                    ' The name comes from a new GUID without dashes, in upper case:
                    ' "0f8fad5b-d9cb-469f-a165-70867728950e" becomes
                    ' "0F8FAD5BD9CB469FA16570867728950E.riaa". A name is generated only when there
                    ' is none yet, so later local saves overwrite the same file.
                    gFileName = Guid.NewGuid

                    ' generate a filename for the client
                    If _sFileName = String.Empty Then
                        _sFileName = _sOfflineAppsFolder & gFileName.ToString.Replace("-", "").ToUpper & ".riaa"
                        _FDFileName = _sOfflineAppsFolder & gFileName.ToString.Replace("-", "").ToUpper
                    End If

                    Normetra.Utils.FileSystem.SaveFileData(baAppFile, _sFileName)

                    ' The family-development datasets go to companion files named from _FDFileName
                    ' with the FDMA, FDAPG and FDAPN suffixes, the names LoadExisting(String)
                    ' reads back.
                    baAppFile = Normetra.Utils.Compression.CompressDataSet(_FDMatrixAssessmentDataset, XmlWriteMode.WriteSchema)
                    Normetra.Utils.FileSystem.SaveFileData(baAppFile, _FDFileName & "FDMA.riaa")
                    baAppFile = Normetra.Utils.Compression.CompressDataSet(_FDActionPlanGoalsDataSet, XmlWriteMode.WriteSchema)
                    Normetra.Utils.FileSystem.SaveFileData(baAppFile, _FDFileName & "FDAPG.riaa")
                    baAppFile = Normetra.Utils.Compression.CompressDataSet(_FDActionPlanNotesDataSet, XmlWriteMode.WriteSchema)
                    Normetra.Utils.FileSystem.SaveFileData(baAppFile, _FDFileName & "FDAPN.riaa")

                    sBRDescriptions = "You are currently in an offline state. The application was saved locally on your computer. The next time you open the application with a valid internet connection you will be able to save this application to the central server."

                    sBRTitle = "Local Save Complete"
                    oBRIcon = MessageBoxIcon.Information
                    bSaveFailed = False

                    _bNeedsToSave = False

                End If

            End If

            ' Any completed save, to the server or to the local file, leaves edit mode.
            If bSaveFailed = False Then

                _bEditMode = False

            End If

            ' MarkDirty after the flags change, before the result is reported.
            MarkDirty()

            ' Every path that gets this far ends by throwing, even after a successful save. The
            ' exception carries the message, title and icon to show. bSaveFailed is True on each
            ' failure path and False only after a server or local save.
            Throw New RIAAInformationException(sBRDescriptions, _
                sBRTitle, oBRIcon, bSaveFailed)

        Finally

            ' The byte arrays, the broken-rules copy and the decompressed answer are released
            ' whichever way the method ends.
            baResult = Nothing
            baAppFile = Nothing

            If Not dtBrokenRules Is Nothing Then

                dtBrokenRules.Dispose()
                dtBrokenRules = Nothing

            End If

            If Not ds Is Nothing Then

                ds.Dispose()
                ds = Nothing

            End If

        End Try

    End Sub
    ''' <summary>
    ''' A public method that simply calls MarkDirty.
    ''' </summary>
    Sub ApplicationMarkDirty()
        MarkDirty()
    End Sub
    ''' <summary>
    ''' Returns at once; when a lookup is wanted, FinishGetPreviousSummerFill runs on a new thread,
    ''' and nothing waits for it.
    ''' </summary>
    Public Sub GetPreviousSummerFill()

        If Not _bShouldCalcPrevSummerFill Then Exit Sub

        Dim objThread As New System.Threading.Thread(AddressOf FinishGetPreviousSummerFill)

        objThread.Start()

    End Sub
    ''' <summary>
    ''' Worker-thread body. For application dates on or after the cutoff it asks the service for the
    ''' previous summer fill by head-of-household and member SSNs and the loaded program year;
    ''' earlier dates get 0. The flag is cleared and the matrix recalculated only when this
    ''' succeeds. A missing connection or a NullReferenceException ends it quietly and leaves the
    ''' flag set, so the next call tries again.
    ''' </summary>
    Public Sub FinishGetPreviousSummerFill()

        Dim sHohSSN As String
        Dim sMemberSSNs As String

        Try

            If ApplicationDate >= #11/1/2001# Then

                sHohSSN = HOH.SSN
                sMemberSSNs = Members.MemberSSNs(False)

                ' The PreviousSummerFill setter also revalidates every claim, on this worker
                ' thread.
                PreviousSummerFill = CDec(RIAAWServiceProxy.GetPreviousSummerFill(sHohSSN, sMemberSSNs, _ProgramYear))

                MarkDirty()

            Else

                PreviousSummerFill = 0

            End If

            _bShouldCalcPrevSummerFill = False

            Matrix.RecalcMatrix(False)

        Catch ex As IsNotOnlineException

            Exit Sub

        Catch ex As NullReferenceException

            Exit Sub

        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Worker-thread body started by StartValidation and run directly by ReValidate. It runs every
    ''' validator check, then, if requested, acknowledges every broken rule once.
    ''' </summary>
    Private Sub ValidateAll()

        Dim row As DataRow

        _bValidating = True

        Try

            _oValidator.ValidateAll()

            If AcknowledgeAllBrokenRules Then

                For Each row In oBrokenRules.Rows

                    row("Acknowledged") = True

                Next

                AcknowledgeAllBrokenRules = False

            End If

        Catch ex As NullReferenceException When oMyDataSet Is Nothing
            ' The application was disposed (its form closed) while this run was still going.

        Finally

            ' Always clears the validating flag, marks dirty and accepts all dataset changes, so
            ' row states read as unchanged while HasChanges keeps its own flag. The
            ' NullReferenceException caught here covers a dataset disposed during the run.
            Try

                _bValidating = False
                MarkDirty()
                oMyDataSet.AcceptChanges()
                row = Nothing

            Catch ex As NullReferenceException

            Finally

            End Try

        End Try

    End Sub
    ''' <summary>
    ''' Does nothing until _bOkToValidate is True. Each call starts its own thread, and nothing
    ''' waits for an earlier run to end.
    ''' </summary>
    Private Sub StartValidation()

        Dim objThreadValidate As Threading.Thread

        If Not _bOkToValidate Then Exit Sub

        objThreadValidate = New System.Threading.Thread(AddressOf ValidateAll)

        ' Validating is True from the start, before the thread's first step.
        _bValidating = True
        objThreadValidate.Start()

    End Sub

#End Region

    ''' <summary>
    ''' Releases the lock on the local file without disposing anything else.
    ''' </summary>
    Public Sub Close()

        If Not _oStream Is Nothing Then _oStream.Close() : _oStream = Nothing

    End Sub

    ''' <summary>
    ''' Throws the first failing reason: a new application can never be deleted; otherwise missing
    ''' central-intake or EAP delete rights for a section that exists; otherwise claims on a
    ''' transmittal without the matching right. Passing all tests returns normally.
    ''' </summary>
    Public Sub DeleteChecks()
        If _bIsNew Then

            Throw New RIAAInformationException("Unable to Delete:  The application has not been saved to the cental server.", _
                "RIAA", MessageBoxIcon.Error, False)

        ElseIf Not _bCanCIDelete And HasCentralApp Then

            Throw New RIAAInformationException("Unable to Delete: This application has Central Intake information.  " _
                & "You do not have rights to delete Central Intake applications.", _
                "RIAA", MessageBoxIcon.Error, False)

        ElseIf Not _bCanEAPDelete And HasEAPApp Then

            Throw New RIAAInformationException("Unable to Delete: This application has EAP information.  " _
                & "You do not have rights to delete EAP applications.", _
                "RIAA", MessageBoxIcon.Error, False)

        ElseIf Claims.HasClaimsOnTransmittal And Not oUser.CanDoThis(RIAAIdentity.RIAAFunctions.ApplicationsClaimsEditOrRemoveWithTransmittal) Then

            Throw New RIAAInformationException("Unable to Delete: This application has EAP Claims that are on a Transmittal.  " _
                & "You do not have rights to delete EAP applications with Claims on a Transmittal.", _
                "RIAA", MessageBoxIcon.Error, False)

        End If


    End Sub
    ''' <summary>
    ''' Delete does not run DeleteChecks; callers that need the rights tests call it first. A
    ''' locally saved application loses its file and names; any other is deleted on the server by
    ''' its key.
    ''' </summary>
    Public Sub Delete()

        If _bIsSavedLocal Then

            If Not _oStream Is Nothing Then _oStream.Close() : _oStream = Nothing

            Try
                File.Delete(_sFileName)
                File.Delete(_FDFileName)
            Catch ex As IO.FileNotFoundException

            End Try
            _sFileName = String.Empty
            _FDFileName = String.Empty

        Else

            RIAAWServiceProxy.DeleteApplication(ApplicationKey)

        End If

    End Sub
    ''' <summary>
    ''' Releases helpers, the dataset, the file lock, the validator, the collections and the lookup
    ''' lists, then the base object. Setting the WithEvents members and claims fields to Nothing
    ''' also detaches their handlers. A validation run still in progress meets the disposed dataset,
    ''' which ValidateAll's NullReferenceException handling covers.
    ''' </summary>
    Public Sub Dispose()

        If Not _oAgencyCounties Is Nothing Then _oAgencyCounties.Dispose() : _oAgencyCounties = Nothing
        If Not _oFundSrc Is Nothing Then _oFundSrc.Dispose() : _oFundSrc = Nothing
        If Not _oPovGuide Is Nothing Then _oPovGuide.Dispose() : _oPovGuide = Nothing
        If Not oUsers Is Nothing Then oUsers.Dispose() : oUsers = Nothing
        If Not _oRestrictedSSN Is Nothing Then _oRestrictedSSN.Dispose() : _oRestrictedSSN = Nothing
        If Not _oCodes Is Nothing Then _oCodes.Dispose() : _oCodes = Nothing

        If Not oMyDataSet Is Nothing Then oMyDataSet.Dispose() : oMyDataSet = Nothing

        If Not _oStream Is Nothing Then _oStream.Close() : _oStream = Nothing

        If Not _oValidator Is Nothing Then _oValidator.Dispose() : _oValidator = Nothing

        If Not _oZipCodes Is Nothing Then _oZipCodes.Dispose() : _oZipCodes = Nothing

        If Not _oMembers Is Nothing Then _oMembers.Dispose() : _oMembers = Nothing
        If Not _oMatrix Is Nothing Then _oMatrix.Dispose() : _oMatrix = Nothing
        If Not _oActions Is Nothing Then _oActions.Dispose() : _oActions = Nothing
        If Not _oNotes Is Nothing Then _oNotes.Dispose() : _oNotes = Nothing
        If Not _oReferrals Is Nothing Then _oReferrals.Dispose() : _oReferrals = Nothing
        If Not _oTrashStickers Is Nothing Then _oTrashStickers.Dispose() : _oTrashStickers = Nothing
        If Not _oClaims Is Nothing Then _oClaims.Dispose() : _oClaims = Nothing

        If Not _oPossibleAppliedAt Is Nothing Then _oPossibleAppliedAt.Dispose() : _oPossibleAppliedAt = Nothing
        If Not _oPossibleLanguages Is Nothing Then _oPossibleLanguages.Dispose() : _oPossibleLanguages = Nothing

        If Not _oPossibleReferralOptions Is Nothing Then _oPossibleReferralOptions.Dispose() : _oPossibleReferralOptions = Nothing
        If Not _oPossibleActions Is Nothing Then _oPossibleActions.Dispose() : _oPossibleActions = Nothing
        If Not _oPossibleReferralTypes Is Nothing Then _oPossibleReferralTypes.Dispose() : _oPossibleReferralTypes = Nothing
        If Not _oPossibleClaimStatus Is Nothing Then _oPossibleClaimStatus.Dispose() : _oPossibleClaimStatus = Nothing
        If Not _oPossibleClaimTypes Is Nothing Then _oPossibleClaimTypes.Dispose() : _oPossibleClaimTypes = Nothing
        If Not _oPossibleLocalFundApplicationStatusTypes Is Nothing Then _oPossibleLocalFundApplicationStatusTypes.Dispose() : _oPossibleLocalFundApplicationStatusTypes = Nothing
        If Not _oPossibleSummerFillAPplicationStatusTypes Is Nothing Then _oPossibleSummerFillAPplicationStatusTypes.Dispose() : _oPossibleSummerFillAPplicationStatusTypes = Nothing
        If Not _oPossibleSummerCoolApplicationStatusTypes Is Nothing Then _oPossibleSummerCoolApplicationStatusTypes.Dispose() : _oPossibleSummerCoolApplicationStatusTypes = Nothing

        If Not _oPossibleRelationshipTypes Is Nothing Then _oPossibleRelationshipTypes.Dispose() : _oPossibleRelationshipTypes = Nothing
        If Not _oPossibleEthnicityTypes Is Nothing Then _oPossibleEthnicityTypes.Dispose() : _oPossibleEthnicityTypes = Nothing
        If Not _oPossibleRaceTypes Is Nothing Then _oPossibleRaceTypes.Dispose() : _oPossibleRaceTypes = Nothing
        If Not _oPossibleOwnershipTypes Is Nothing Then _oPossibleOwnershipTypes.Dispose() : _oPossibleOwnershipTypes = Nothing
        If Not _oPossibleOwnerInfo Is Nothing Then _oPossibleOwnerInfo.Dispose() : _oPossibleOwnerInfo = Nothing
        If Not _oPossibleInsuranceTypes Is Nothing Then _oPossibleInsuranceTypes.Dispose() : _oPossibleInsuranceTypes = Nothing
        If Not _opossibleHeatFuelTypes Is Nothing Then _opossibleHeatFuelTypes.Dispose() : _opossibleHeatFuelTypes = Nothing
        If Not _opossiblePrimaryCoolingTypes Is Nothing Then _opossiblePrimaryCoolingTypes.Dispose() : _opossiblePrimaryCoolingTypes = Nothing
        If Not _oPossiblegenders Is Nothing Then _oPossiblegenders.Dispose() : _oPossiblegenders = Nothing
        If Not _oPossibleFamilyTypes Is Nothing Then _oPossibleFamilyTypes.Dispose() : _oPossibleFamilyTypes = Nothing
        If Not _oPossibleEdTypes Is Nothing Then _oPossibleEdTypes.Dispose() : _oPossibleEdTypes = Nothing

        If Not _oPossibleEAPApplicationStatusTypes Is Nothing Then _oPossibleEAPApplicationStatusTypes.Dispose() : _oPossibleEAPApplicationStatusTypes = Nothing
        If Not _oPossibleDwellingTypes Is Nothing Then _oPossibleDwellingTypes.Dispose() : _oPossibleDwellingTypes = Nothing
        If Not _oPossibleCIDwellingType Is Nothing Then _oPossibleCIDwellingType.Dispose() : _oPossibleCIDwellingType = Nothing
        If Not _oAgencyActions Is Nothing Then _oAgencyActions.Dispose() : _oAgencyActions = Nothing
        If Not _oPossibleDenialReasons Is Nothing Then _oPossibleDenialReasons.Dispose() : _oPossibleDenialReasons = Nothing

        MyBase.Dispose()

    End Sub

    ''' <summary>
    ''' Packs one row of who viewed which SSNs on which application into a compressed table and
    ''' sends it to the service. The date arrives as text and is converted when assigned to the
    ''' DateTime column.
    ''' </summary>
    Public Sub SaveSSNViewingInfo(ByVal UserKey As Integer, _
                                  ByVal ApplicationKey As Integer, _
                                  ByVal dteApplication As String, _
                                  ByVal HohSSN As String, _
                                  ByVal MemberSSNs As String)

        Dim baResult As Byte()
        Dim dc As DataColumn
        Dim dc2 As DataColumn
        Dim dc3 As DataColumn
        Dim dc4 As DataColumn
        Dim dc5 As DataColumn
        Dim dt As New DataTable
        Dim dr As DataRow

        dc = New DataColumn("UserKey", System.Type.GetType("System.Int32"))
        dc2 = New DataColumn("ApplicationKey", System.Type.GetType("System.Int32"))
        dc3 = New DataColumn("dteApplication", System.Type.GetType("System.DateTime"))
        dc4 = New DataColumn("HohSSN", System.Type.GetType("System.String"))
        dc5 = New DataColumn("MemberSSNs", System.Type.GetType("System.String"))

        dt.Columns.Add(dc)
        dt.Columns.Add(dc2)
        dt.Columns.Add(dc3)
        dt.Columns.Add(dc4)
        dt.Columns.Add(dc5)

        dr = dt.NewRow()

        dr("UserKey") = UserKey
        dr("ApplicationKey") = ApplicationKey
        dr("dteApplication") = dteApplication
        dr("HohSSN") = HohSSN
        dr("MemberSSNs") = MemberSSNs

        dt.Rows.Add(dr)

        baResult = Normetra.Utils.Compression.CompressDataTable(dt)

        RIAAWServiceProxy.SaveSSNViewingInfo(baResult)

    End Sub

    ''' <summary>
    ''' Passes the claims collection's tax change on with the same sender and arguments.
    ''' </summary>
    Private Sub _oClaims_TaxAmountChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _oClaims.TaxAmountChanged
        RaiseEvent TaxAmountChanged(sender, e)
    End Sub
    ''' <summary>
    ''' Clears every broken rule and validates again synchronously on the caller's thread, without
    ''' the _bOkToValidate gate or a worker thread.
    ''' </summary>
    Public Sub ReValidate()
        ClearAllBrokenRules()
        ValidateAll()
    End Sub
    ''' <summary>
    ''' The year-dependent setup step; currently only the matrix amount per point.
    ''' </summary>
    Private Sub SetYearBasedData(ByVal programYear As Integer)

        SetMatrixDollarsPt(programYear)

    End Sub
    ''' <summary>
    ''' From program year 2009 on, the amount comes from the first matrix row for that year with
    ''' MatrixInternalId 1, so the matrix data must hold such a row for the year; earlier years use
    ''' the user's setting.
    ''' </summary>
    Private Sub SetMatrixDollarsPt(ByVal programYear As Integer)

        If programYear >= 2009 Then

            MatrixAmountPer = Matrix.ObjectData.Select("EAPProgramYear=" & programYear & " AND MatrixInternalId=1")(0)("AmountPer")

        Else

            MatrixAmountPer = oUser.MatrixAmountPer

        End If

    End Sub

#Region " Properties "
#Region "Delegates"
        ''' <summary>
        ''' Signatures for the two custom events declared at the top of the class.
        ''' </summary>
        Public Delegate Sub CentralAppStatusChangedEventHandler()
        Public Delegate Sub InvalidPropertyValueEventHandler(ByVal sPropertyName As String, ByVal sMessage As String, ByRef Sender As Object)
#End Region

#End Region
        ''' <summary>
        ''' Picks the sponsored program for the electric vendor and program year. With the option
        ''' checked, each matching row overwrites the key, so the last row decides: rows with
        ''' program 7 and remaining 5, then program 9 and remaining 0, leave 0. Unchecked or with no
        ''' rows the key is 0. The CFL check then runs.
        ''' </summary>
        Public Sub SetVendorSponsoredProgram(ByVal CFLcheck As Boolean)
            Dim oVSPRows As DataView
            Dim oVSP As DataRowView
            oVSPRows = New DataView(_oAgencyVendorSponsoredPrograms.ObjectData)
            '  Make sure that we are only picking up those rows for a particular EAP Vendor
            '  and Program Year.
            With oVSPRows
                .RowFilter = "EAPVendorKey = " & ElectricEAPVendorKey.ToString & " AND ProgramYear = " & ProgramYear.ToString
            End With
            If oVSPRows.Count > 0 AndAlso CFLcheck = True Then
                For Each oVSP In oVSPRows
                    If oVSP.Item("RemainingParticipation") > 0 Then
                        '  If there is remaining participation, then that will be the program to go with.
                        VendorSponsoredProgramKey = CInt(oVSP.Item("VendorSponsoredProgramKey"))
                    Else
                        VendorSponsoredProgramKey = 0
                    End If
                Next
            Else
                '   There is no record in the collection, so there are no programs.
                VendorSponsoredProgramKey = 0
            End If
            _oValidator.ValidateCFLChk()
        End Sub

        ''' <summary>
        ''' Public hook that reruns the notification checks after an opt-in change.
        ''' </summary>
        Public Sub NotificationsOptInChange()
            _oValidator.ValidateNotifications()
        End Sub

    End Class
End Namespace
