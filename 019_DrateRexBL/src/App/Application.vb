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

#End Region

Namespace App
    Partial Public Class Application
        Inherits WelleFen.Base

#Region " Public Events "



        Public Shadows Event TaxAmountChanged As EventHandler


#End Region

#Region "Properties"
        ''' <summary>
        ''' The single Application row of oMyDataSet. Property values are read from it and written
        ''' to it.
        ''' </summary>
        Private _oMyRow As DataRow
        Private oMyDataSet As DataSet

        Private _oStream As FileStream
        Private _bIsOnline As Boolean = False
        Private _bIsNew As Boolean = False
        Private _bIsEAPReadonly As Boolean = False
        Private _bIsCIReadonly As Boolean = False
        Private _bEditMode As Boolean = False
        Private _bShouldCalcPrevSummerFill As Boolean = True
        Private _bShouldCheckPrevAirCon As Boolean = True
        Private _bShouldCheckPrevClaimAcctNmbr As Boolean = True
        Private _bOkToValidate As Boolean = False
        Private _bNeedsToSave As Boolean = False
        Private _bCanEAPDelete As Boolean = False
        Private _bCanCIDelete As Boolean = False
        Private _bMembersChanged As Boolean = False

        Private _bIsSavedLocal As Boolean = False
        Private _nLastPovertyPerFamilyAmount As Decimal = 0
        Private _nLastPovertyPerPersonAmount As Decimal = 0

        Private _nEAPNotApplyingFor As Integer = 0
        Private _nEAPIncomplete As Integer = 0
        Private _nCentralNotApplyingFor As Integer = 0
        Private _nCentralApproved As Integer = 0
        Private _nCounty As Integer
        Private _sOfflineAppsFolder As String = ""
        Private _sFileName As String = ""

        Private _FDFileName As String = ""
        Private Const EAPProps As String = ""

        Public Shadows Event InvalidPropertyValue As InvalidPropertyValueEventHandler
        Public Event CentralAppStatusChanged As CentralAppStatusChangedEventHandler

        Private WithEvents _oMembers As Members
        Private _oIncomeDetails As IncomeDetails = Nothing
        Private _oFuelMatrix As FuelMatrix
        Private _oNotes As Notes
        Private _oActions As Actions
        Private _oHOH As HOH
        Private _oReferrals As Referrals
        Private _oMatrix As Matrix
        Private WithEvents _oClaims As Claims
        Private _oTrashStickers As TrashStickers
        Private _oMemberRelationshipTable As DataTable
        Private _oPovGuide As PovGuidelines

        Private _nCountInHousehold As Integer = 0
        Private _nCountDisabled As Integer = 0
        Private _nCountNativeAmerican As Integer = 0
        Private _nCountVeterans As Integer = 0
        Private _nCountElderly As Integer = 0
        Private _nCount0_2 As Integer = 0
        Private _nCount3_5 As Integer = 0
        Private _nCount0_5 As Integer = 0
        Private _nCount0_18 As Integer = 0
        Private oUsers As UserSupport

        Private _oRestricedSSN As RestrictedSSN

        ''' <summary>
        ''' Shared by all Application instances.
        ''' </summary>
        Private Shared _oValidator As AppValidationProvider

        Private _oZipCodes As ZipCodes
        Private _oAgencyCounties As New AgencyCounties
        Private _oFundSrc As New FundingSource
        Private _oCodes As New Codes(0, False, "Select All", False, "IsSelected")
        Private _oAgencyActions As New ActionsSupport
        Private _ProgramYears As New ProgramYears
        Private _ProgramYear As Integer = 0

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
        Private _oPossibleDenialReasons As DataTable

        Private _oAgencyVendorSponsoredPrograms As New AgencyVendorSponsoredPrograms

        Private FDservice As New FamilyDevelopmentMatrix

        Private _FDMatrixAssessmentList As DataTable
        Private _FDMatrixAssessment As DataTable
        Private _FDActionPlan As DataTable
        Private _FDActionPlanGoals As DataTable
        Private _FDActionPlanNotes As DataTable

        Private _FDMatrixAssessmentDataset As New DataSet
        Private _FDActionPlanGoalsDataSet As New DataSet
        Private _FDActionPlanNotesDataSet As New DataSet

        Private _HasVendorSponsoredProgram As Boolean = False

        Private _bAcknowledgeAllBrokenRules As Boolean = False
        Private _bValidating As Boolean = False
        Private _bHoHIsEditable As Boolean = False

#End Region

#Region "Constructors"

        ''' <summary>
        ''' Shared setup for every public constructor: status keys, online state, offline folder,
        ''' zip codes and the restricted-SSN list.
        ''' </summary>
        Private Sub New()
            MyBase.New(True)
            Me._nEAPNotApplyingFor = CodeKeys.BECACEAPApplicationStatus.NOTAPPLYINGFROM
            Me._nEAPIncomplete = CodeKeys.BECACEAPApplicationStatus.APPLICATIONINCOMPLETE
            Me._nCentralApproved = CodeKeys.ALTARIOCentralAppKeys.APPROVED
            Me._nCentralNotApplyingFor = CodeKeys.ALTARIOCentralAppKeys.NOTAPPLYINGFROM
            ' Online only when the user is not forced offline and the ping succeeds.
            _bIsOnline = (Not oUser.ForceOffLine AndAlso Ping.IsOnline())
            _sOfflineAppsFolder = ApplicationPath() & oUser.ApplicationSettings("offlineappsfolder")
            Me._oZipCodes = New ZipCodes
            _oRestricedSSN = New RestrictedSSN(False)
        End Sub

        ''' <summary>
        ''' Loads an application saved to a file. Validation is held off while fields are filled, so
        ''' rules do not fire on partly loaded data.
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
        ''' Loads a saved application by key, with validation held off during the load just as for
        ''' files.
        ''' </summary>
        Public Sub New(ByVal nApplicationKey As Integer)
            Me.New()
            _bOkToValidate = False
            _bIsNew = False

            LoadExisting(nApplicationKey)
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

            _ProgramYear = ProgramYear

            Try
                ' Dashes are removed first, so the restricted check and the filter both see digits
                ' only. For example, 123-45-6789 becomes 123456789.
                sSSN = sSSN.Replace("-", "")

                ' The restricted check runs before any lookup, so a user without the
                ' restricted-SSN right gets no information about other applications.
                If _oRestricedSSN.IsRestricted(sSSN) Then
                    If Not oUser.CanDoThis(RIAAIdentity.RIAAFunctions.Access_To_Restricted_SSNs) Then
                        Throw New RIAAException.ZalvaRioException
                    End If
                End If

                Try
                    dtPossibleImport = CheckForPossibleImport(sSSN, 0)

                    ' Single quotes in the names are doubled because the filter is a
                    ' DataTable.Select expression. The SSN is compared unquoted, as a number.
                    ' HOHName must equal first and last name joined by one space.
                    sSQL = String.Format("HOHName = '{0} {1}' AND HOHDOB = '{2}' AND HOHSSN = {3} AND ProgramYear = {4}", Replace(sFirstName, "'", "''"), Replace(sLastName, "'", "''"), DOB, sSSN, ProgramYear)


                    ' Any exact match on name, DOB, SSN and program year blocks creation. The
                    ' message then lists every row returned for the SSN, not only the rows that
                    ' matched, and the count in it is that total.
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

                            ' Full HOH details are shown only for rows from this agency. Rows from
                            ' other agencies show just the HOH name plus the agency, application
                            ' date and status.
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
                        Throw New RIAAException.RIAAHOHAlreadyExistsException(sMessage)
                    End If
                Catch ex
                    bSkipImportCheck = True
                    _bIsOnline = False
                End Try


                ' If rows came back but none matched exactly, the caller gets the table so it can
                ' choose what to import. bSkipImportCheck suppresses only this offer; the
                ' exact-match block above still applies.
                If Not bSkipImportCheck AndAlso Not dtPossibleImport Is Nothing AndAlso dtPossibleImport.Rows.Count <> 0 Then
                    nAppCount = 0
                    bShowDialog = False
                    ' The new DoImport column starts as DBNull, so every row is set to False
                    ' before the table is handed over.
                    dtPossibleImport.Columns.Add("DoImport", GetType(Boolean))
                    dtPossibleImport.Columns.Add("FullAddress", GetType(String), "HouseNmbr + ' ' + Address1 + ' ' + Address2 + ' ' + City + ', ' + State + ' ' + ZipCode + '-' + Zip4")
                    For Each drImport In dtPossibleImport.Rows
                        drImport.Item("DoImport") = False
                    Next
                    Throw New RIAAException.RIAAPossibleImportException(dtPossibleImport)
                End If

                ' Property-changed events stay off while defaults are written, then come back on
                ' at the end. An exception in between leaves them off.
                bFirePropertyChangedEvent = False
                _bIsNew = True
                SetupLists()


                'Get Clean dataset
                sPath = AppPath & oUser.ApplicationSettings("applicationschema")
                ' This gives a clean dataset from the schema file; exactly one new Application row
                ' is added and kept in _oMyRow.
                oMyDataSet = GetDS(sPath)
                _oMyRow = oMyDataSet.Tables("Application").NewRow
                oMyData = oMyDataSet.Tables("Application")
                oMyData.Rows.Add(_oMyRow)
                ' These defaults come from the current user and location, not from the caller. The
                ' import constructor repeats the same steps.
                ApplicationDate = Date.Today
                AppliedAt = ""
                LocationKey = oUser.CurrentLocationKey
                UserKey = oUser.UserKey
                Interviewer = oUser.Initials
                State = CType(IIf(oUser.UserLicense.Equals("EvvaRex"), "SD", "IN"), String)
                RemoteLocation = oUser.CurrentLocationName

                _oMyRow.Item("MatrixAdder") = oUser.MatrixAdder
                'Needs to be initialized to 0 instead of null
                If (_oMyRow.Item("MatrixPoints") Is DBNull.Value) Then
                    _oMyRow.Item("MatrixPoints") = 0
                End If
                _oMyRow.Item("ElectricAdder") = oUser.ProgramElectricAdder

                ' Runs after the adders are written and before the agency key and statuses are
                ' set.
                SetYearBasedData(ProgramYear)

                _oMyRow.Item("AgencyKey") = oUser.ActAsAgencyKey

                ' DataView.Find searches only the current sort column. The view is therefore
                ' sorted by InternalID for the lookup and then restored, because the same view is
                ' exposed as PossibleRelationshipTypes for data entry. If no HOH code exists, Find
                ' returns -1 and the Item call fails.
                Dim HOHRelationShipToSignerSort As String = _oPossibleRelationshipTypes.Sort
                Dim HOHRelationShipToSignerIndex As Integer
                _oPossibleRelationshipTypes.Sort = "InternalID"
                HOHRelationShipToSignerIndex = _oPossibleRelationshipTypes.Find(RIAACodes.Codes.CommonInternalIDs.HOH)
                HOHRelationShipToSigner = CInt(_oPossibleRelationshipTypes.Item(HOHRelationShipToSignerIndex).Item("CodeKey"))
                _oPossibleRelationshipTypes.Sort = HOHRelationShipToSignerSort

                ' A program type that matches neither the central-app key nor the program key
                ' leaves all statuses unset. If both keys are equal, the central-app branch wins.
                Select Case nProgramType
                    Case oUser.CentralAppCK
                        CentralAppStatus = CInt(_oCodes.KeyByInternalID(CodeKeys.ALTARIOCentralAppKeys.APPLICATIONINCOMPLETE))
                        _oMyRow.Item("HasEAPApp") = False
                        _oMyRow.Item("HasCentralApp") = True
                        EAPStatus = CInt(_oCodes.KeyByInternalID(CodeKeys.BECACEAPApplicationStatus.NOTAPPLYINGFROM))
                        SummerCoolStatus = CInt(_oCodes.KeyByInternalID(CodeKeys.ALTARIOSummerCoolAppStatus.NOTAPPLYINGFROM))
                        SummerFillStatus = CInt(_oCodes.KeyByInternalID(CodeKeys.ALTARIOSummerFillAppStatus.NOTAPPLYINGFROM))
                        LocalFundingProgram = CInt(_oCodes.KeyByInternalID(CodeKeys.ALTARIOLocalFundingProgram.NOTAPPLYINGFROM))

                    Case oUser.ProgramCK
                        EAPStatus = CInt(_oCodes.KeyByInternalID(CodeKeys.BECACEAPApplicationStatus.APPLICATIONINCOMPLETE))
                        SummerCoolStatus = CInt(_oCodes.KeyByInternalID(CodeKeys.ALTARIOSummerCoolAppStatus.NOTAPPLYINGFROM))
                        SummerFillStatus = CInt(_oCodes.KeyByInternalID(CodeKeys.ALTARIOSummerFillAppStatus.NOTAPPLYINGFROM))
                        LocalFundingProgram = CInt(_oCodes.KeyByInternalID(CodeKeys.ALTARIOLocalFundingProgram.NOTAPPLYINGFROM))
                        _oMyRow.Item("HasEAPApp") = True
                        _oMyRow.Item("HasCentralApp") = False
                        CentralAppStatus = CInt(_oCodes.KeyByInternalID(CodeKeys.ALTARIOCentralAppKeys.NOTAPPLYINGFROM))

                End Select

                ' The caller's HOH values reach the dataset only here, after the statuses are set.
                LoadFromDataSet(sSSN, sFirstName, sLastName, DOB, nProgramType, sMidInitial, sSuffix, ProgramYear)
                UpdateHasVendorSponsored(ElectricEAPVendorKey)

                ' Validation starts last, once every default is in place, and the new row is
                ' flagged as needing a save.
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
        ''' Builds a new, unsaved application from an earlier one fetched from the web service.
        ''' Claims, actions and income details are dropped, and notes are kept only when
        ''' bImportNotes is True.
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

                ' This needs the web service. There is no offline branch in this constructor.
                oNewDataSet = Compression.DecompressDataSet(RIAAWServiceProxy.GetApplicationData(nImportApplicationKey))

                If Not bImportNotes Then
                    oNewDataSet.Tables("Notes").Rows.Clear()
                End If

                ' Only the rows are cleared; the tables stay, so later code can still reach them
                ' by name.
                oNewDataSet.Tables("Claims").Rows.Clear()
                oNewDataSet.Tables("Actions").Rows.Clear()
                oNewDataSet.Tables("IncomeDetails").Rows.Clear()

                oMyDataSet = oNewDataSet
                _oMyRow = oMyDataSet.Tables("Application").Rows(0)
                oMyData = oMyDataSet.Tables("Application")
                _oMyRow.Item("PreviousSummerFill") = 0 ' InitializeByImport

                'Reset key in case import button is clicked more than once
                _oMyRow.Item("ApplicationKey") = -1
                ' PrevAppKey keeps the link to the source application while ApplicationKey marks
                ' this one as unsaved.
                _oMyRow.Item("PrevAppKey") = nImportApplicationKey

                ' The program year comes from the argument, not from the source application.
                _oMyRow.Item("ProgramYear") = ProgramYear
                ' Vendors and account numbers are specific to each application, so they are
                ' blanked rather than copied.
                _oMyRow.Item("HeatEAPVendorKey") = -1 ' InitializeByImport
                _oMyRow.Item("ElectricEAPVendorKey") = -1 ' InitializeByImport
                _oMyRow.Item("HeatAccountNumber") = "" ' InitializeByImport
                _oMyRow.Item("ElectricAccountNumber") = "" ' InitializeByImport
                _oMyRow.Item("NoMail") = False 'Gen Key rule for new apps

                ApplicationDate = Date.Today
                AppliedAt = ""
                LocationKey = oUser.CurrentLocationKey
                UserKey = oUser.UserKey
                Interviewer = oUser.Initials
                State = CType(IIf(oUser.UserLicense.Equals("EvvaRex"), "SD", "IN"), String)
                RemoteLocation = oUser.CurrentLocationName

                ' A failure setting NotifyLetterPrinted is wrapped in a RIAAException and
                ' otherwise ignored, so the import continues.
                Try
                    NotifyLetterPrinted = False
                Catch ex As Exception
                    Dim oException As New RIAAException.RIAAException(ex)
                End Try

                _oMyRow.Item("BenefitCrisis") = 0
                _oMyRow.Item("UseEarnedIncome") = False ' InitializeByImport

                _oMyRow.Item("MatrixAdder") = oUser.MatrixAdder
                _oMyRow.Item("ElectricAdder") = oUser.ProgramElectricAdder

                SetYearBasedData(ProgramYear)

                ' Same temporary re-sort as in the new-application path. The original sort must be
                ' restored for the shared view.
                sHOHRelShipToSignerSort = _oPossibleRelationshipTypes.Sort
                _oPossibleRelationshipTypes.Sort = "InternalID"
                nHOHRelationShipToSignerIndex = _oPossibleRelationshipTypes.Find(RIAACodes.Codes.CommonInternalIDs.HOH)
                HOHRelationShipToSigner = CInt(_oPossibleRelationshipTypes.Item(nHOHRelationShipToSignerIndex).Item("CodeKey"))
                _oPossibleRelationshipTypes.Sort = sHOHRelShipToSignerSort

                ' The summer statuses are reset for either program type. LocalFundingProgram is
                ' not reset here, so the imported value is kept.
                SummerCoolStatus = CInt(_oCodes.KeyByInternalID(CodeKeys.ALTARIOSummerCoolAppStatus.NOTAPPLYINGFROM))
                SummerFillStatus = CInt(_oCodes.KeyByInternalID(CodeKeys.ALTARIOSummerFillAppStatus.NOTAPPLYINGFROM))

                Select Case nProgramType
                    Case oUser.CentralAppCK
                        CentralAppStatus = CInt(_oCodes.KeyByInternalID(CodeKeys.ALTARIOCentralAppKeys.APPLICATIONINCOMPLETE))
                        _oMyRow.Item("HasEAPApp") = False
                        _oMyRow.Item("HasCentralApp") = True
                        EAPStatus = CInt(_oCodes.KeyByInternalID(CodeKeys.BECACEAPApplicationStatus.NOTAPPLYINGFROM))
                    Case oUser.ProgramCK
                        EAPStatus = CInt(_oCodes.KeyByInternalID(CodeKeys.BECACEAPApplicationStatus.APPLICATIONINCOMPLETE))
                        _oMyRow.Item("HasEAPApp") = True
                        _oMyRow.Item("HasCentralApp") = False
                        CentralAppStatus = CInt(_oCodes.KeyByInternalID(CodeKeys.ALTARIOCentralAppKeys.NOTAPPLYINGFROM))

                End Select

                'Give Member Keys of less than zero so we can import notes
                dtMembers = oMyDataSet.Tables("Members")
                ' Members get distinct negative keys so imported notes can still point at them
                ' before the members are saved. For example, three members become -1, -2 and -3.
                nMemberKey = -1

                For Each drMember As DataRow In oMyDataSet.Tables("Members").Rows
                    drMember.Item("AppMemberKey") = nMemberKey    ' InitializeByImport
                    nMemberKey -= 1
                    ' Income is zeroed because the income detail rows were cleared above.
                    drMember.Item("Income") = 0
                Next

                For Each drIncome As DataRow In oMyDataSet.Tables("IncomeTypes").Rows
                    drIncome.Item("IsSelected") = False ' InitializeByImport
                Next

                ' Runs only after oMyDataSet holds the edited import. The HOH arguments are passed
                ' blank, and the data already in the dataset is used.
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
        ''' Created on first use, not in the constructors.
        ''' </summary>
        Public ReadOnly Property Matrix() As Matrix
            Get
                If _oMatrix Is Nothing Then
                    _oMatrix = New Matrix(Me, True)
                End If
                Return _oMatrix
            End Get
        End Property

        ''' <summary>
        ''' Created on first use, not in the constructors.
        ''' </summary>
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

    End Class
End Namespace
