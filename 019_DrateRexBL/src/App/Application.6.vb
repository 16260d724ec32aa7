Imports DrateRex.BL.EVDELINCodes
Imports DrateRex.BL.WelleFen
Imports DrateRex.DA.DrateRexDA
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.Security.RIAAIdentity
Imports Normetra.Utils

Namespace App
    Partial Public Class Application
        Inherits WelleFen.Base

#Region " Property Changed Event "
        Private Sub HandlePropertyChanged(ByVal PropertyName As String) Handles Me.ObjectPropertyChanged
            Dim appType As AppTypes
            Dim appTypeAttr As AppTypeAttribute
            Dim changeAttr As ChangesDataAttribute
            Dim ex As Exception
            Try
                ' The two status properties are skipped. Otherwise a status change would run the
                ' status-reset logic below on itself. The comparison ignores case.
                If PropertyName.ToLower <> "centralappstatus" And PropertyName.ToLower <> "eapstatus" Then
                    ' A property without an AppTypeAttribute makes GetMember(...)(0) or .AppType
                    ' throw, and the empty Catch ends the handler. So _bNeedsToSave is set only
                    ' for properties that carry both attributes.
                    appTypeAttr = CType(System.Attribute.GetCustomAttribute(GetType(Application).GetMember(PropertyName)(0), GetType(AppTypeAttribute)), AppTypeAttribute)
                    appType = appTypeAttr.AppType
                    Select Case appType
                        Case AppTypes.CentralApp
                            ' Any change to a central-app property puts CentralAppStatus back to
                            ' _nCentralApproved. The event is raised only when the stored value
                            ' actually differs.
                            If _oMyRow("CentralAppStatus") <> _nCentralApproved Then
                                _oMyRow("CentralAppStatus") = _nCentralApproved
                                RaiseEvent CentralAppStatusChanged()
                            End If
                        Case AppTypes.EAPApp
                            ' EAP status moves only from not-applying to incomplete. Any other
                            ' status the user has set is left alone.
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
        Private Function CheckNewHOHAgainstMembers(ByVal sSSN As String, ByVal sFirstName As String, ByVal sLastName As String, ByVal DOB As Date, ByVal ProgramYear As Integer) As String
            If Not _bIsOnline Then Return ""

            Dim dt As DataTable = Nothing
            Dim oRow As DataRow
            Dim sMsg As String = ""
            Dim iCount, nApps As Integer

            Try
                dt = DeCompressDataTable(RIAAWServiceProxy.GetHOHByMembersSSN(sSSN,
                                               False, 0, ProgramYear))
                ' Count is used as a Boolean, so an empty result leaves sMsg empty and the caller
                ' gets "".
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
                        ' Rows from this agency show the household's own details. Rows from other
                        ' agencies show only that agency's contact details.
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
        ''' Returns Nothing when offline or when the service sends no data. Any other exception
        ''' reaches the caller.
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
        ''' bForThisAgency is only ever set to True here, never reset, so the caller must start it
        ''' at False.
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
                        ' One matching row from this agency is enough to flag the whole result as
                        ' this agency's.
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
        Private Function FormatAgencyInformation(ByVal AgencyKey As Integer, ByVal ApplicationDate As Date, ByVal EAPStatus As String) As String
            Dim sMsg As String = ""
            Dim ao(0) As Object
            Dim oAgency As New EVDELINAgency.Agency
            Dim dtAgencies As DataTable = Nothing
            Dim oAgencyRow As DataRow

            Try
                oAgency.LoadExisting(False)
                dtAgencies = oAgency.ObjectData
                ' oAgency is cleared once its data is taken, so the Dispose in Finally runs only
                ' if LoadExisting or ObjectData throws.
                oAgency = Nothing
                ao(0) = AgencyKey
                ' Rows.Find needs a primary key on the agencies table. An unknown AgencyKey leaves
                ' oAgencyRow Nothing, and the field reads below then throw.
                oAgencyRow = dtAgencies.Rows.Find(ao)
                sMsg &= "This application was created by another agency." _
                                & vbCrLf & "Application Date: " & ApplicationDate.ToShortDateString _
                                & vbCrLf & "Application Status: " & EAPStatus
                sMsg &= vbCrLf & "For information please contact: "
                sMsg += vbCrLf + oAgencyRow!EAPContact
                sMsg += vbCrLf + oAgencyRow!AgencyName
                ' Each field passed here is converted to String, so a DBNull value in any of them
                ' throws.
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
        ''' Example: "800", "5551234", "12" gives "(800)555-1234 ext. 12". Empty parts add nothing.
        ''' </summary>
        Private Function FormatPhone(Optional ByVal AreaCode As String = "", Optional ByVal PhoneNmbr As String = "", Optional ByVal Extension As String = "") As String
            Dim sMsg As String = ""
            If AreaCode.Length Then sMsg &= "(" & AreaCode & ")"
            If PhoneNmbr.Length Then
                ' Only seven-digit numbers get a dash. Any other length is copied unchanged.
                If PhoneNmbr.Length = 7 Then
                    sMsg &= PhoneNmbr.Substring(0, 3) & "-" & PhoneNmbr.Substring(3, 4)
                Else
                    sMsg &= PhoneNmbr
                End If
            End If
            If Extension.Length Then
                If sMsg.Length Then sMsg &= " "
                ' The "ext. " label is skipped when the text built so far already contains an "x".
                ' The extension itself is not checked.
                If sMsg.IndexOf("x") = -1 Then sMsg &= "ext. "
                sMsg &= Extension
            End If
            Return sMsg
        End Function
        ''' <summary>
        ''' A numeric SSN is reformatted through an integer, which restores leading zeros:
        ''' "012345678" gives "012-34-5678". A numeric string beyond Int32 range throws
        ''' OverflowException. Non-numeric text is returned as is.
        ''' </summary>
        Private Function FormatSSN(ByVal SSN As String) As String
            If IsNumeric(SSN) Then
                Return Format(CInt(SSN), "000-00-0000")
            Else
                Return SSN
            End If
        End Function

        ''' <summary>
        ''' Example: "12", "Main St", "Apt 4", "Springfield", "OH", "43004", "1234" gives "12 Main
        ''' St", then "Apt 4", then "Springfield, OH  43004-1234", one per line.
        ''' </summary>
        Private Function FormatAddress(Optional ByVal HouseNmbr As String = "", Optional ByVal Address1 As String = "", Optional ByVal Address2 As String = "", Optional ByVal City As String = "", Optional ByVal State As String = "", Optional ByVal ZipCode As String = "", Optional ByVal Zip4 As String = "") As String
            Dim sMsg As String = ""
            sMsg = HouseNmbr
            If Address1.Length Then
                If sMsg.Length Then sMsg &= " "
                sMsg &= Address1
            End If
            If Address2.Length Then
                ' The line break comes only after a non-empty Address1. With Address1 empty,
                ' Address2 follows HouseNmbr directly.
                If Address1.Length Then sMsg &= vbCrLf
                sMsg &= Address2
            End If
            ' The summed lengths act as a Boolean, so the city line is added only when at least
            ' one of its four parts is non-empty.
            If City.Length + State.Length + ZipCode.Length + Zip4.Length Then
                If sMsg.Length Then sMsg &= vbCrLf
                sMsg &= City
                If State.Length Then
                    If City.Length Then sMsg &= ", "
                    sMsg &= State
                End If
                If ZipCode.Length Then
                    ' Two spaces separate the ZIP code from city or state.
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
        Private Function FormatHOHInformation(ByRef oRow As DataRow) As String
            Dim sMsg As String = ""
            sMsg = ""
            ' HOHDOB and dteApplication must hold dates. Address fields must not be DBNull,
            ' because FormatAddress takes strings.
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

#Region " Validation Wrappers "
        ''' <summary>
        ''' When ExceptionCode is set and the caller did not ask for persistence, the rule is forced
        ''' both persistable and uploadable. A caller passing bIsPersistable True keeps its own
        ''' bIsUploadable.
        ''' </summary>
        Friend Overloads Function AssertRule(ByVal sRule As String, ByVal bCondition As Boolean, Optional ByVal bIsPersistable As Boolean = False, Optional ByVal bIsUploadable As Boolean = False, Optional ByVal sLongDescription As String = "", Optional ByVal sUniqueKey As String = "") As DataRow
            If Not bIsPersistable AndAlso Not IsNothing(ExceptionCode) AndAlso ExceptionCode <> "" Then
                bIsPersistable = True
                bIsUploadable = True
            End If
            Return MyBase.AssertRule(sRule, bCondition, bIsPersistable, bIsUploadable, sLongDescription, sUniqueKey)
        End Function
        ''' <summary>
        ''' Shadows hides the base member by name. A call made through a base-typed reference
        ''' reaches the base method instead.
        ''' </summary>
        Public Shadows Function GetBrokenRule(ByVal sRule As String, Optional ByVal sUniqueKey As String = "") As DataRow
            Return MyBase.GetBrokenRule(sRule, sUniqueKey)
        End Function
#End Region

#Region " Load "
        Private Sub LoadFromDataSet(Optional ByVal sSSN As String = "", Optional ByVal sFirstName As String = "", Optional ByVal sLastName As String = "", Optional ByVal DOB As Date = #1/1/1900#, Optional ByVal nProgramType As Integer = 0, Optional ByVal sMidInitial As String = "", Optional ByVal sSuffix As String = "", Optional ByVal ProgramYear As Integer = Nothing)
            ' Agency counties and vendor programs are loaded before the county adder and vendor
            ' checks below read them.
            _oAgencyCounties.LoadExisting(False)
            'For the Agency_Vendor_SponsoredProgram table, I don't want to load all the clients' Vendors. 
            'I just want the Agencies'.
            _oAgencyVendorSponsoredPrograms.LoadExisting(False)
            'before we need to set the county adder from the county key 
            If _oMyRow("CountyKey") Is DBNull.Value Then
                _nCounty = 0
            Else
                _nCounty = _oMyRow("CountyKey")
                SetCountyRegionalDifferenceAdder()
            End If

            If Not oMyData.Columns.Contains("WaterBenefitAmount2") Then
                oMyData.Columns.Add("WaterBenefitAmount2", GetType(Decimal))
                oMyData.Columns("WaterBenefitAmount2").DefaultValue = 0.0
            End If

            If Not oMyData.Columns.Contains("dteWaterService2") Then
                Dim dc As New Data.DataColumn
                dc.ColumnName = "dteWaterService2"
                dc.DataType = GetType(Date)
                ' DefaultValue is set before the column is added, so rows already in the table are
                ' filled with it. The other two columns get DefaultValue after Add, so their
                ' default applies only to rows added later.
                dc.DefaultValue = #1/1/1900#
                oMyData.Columns.Add(dc)
            End If

            If Not oMyData.Columns.Contains("ProgramYear") Then
                oMyData.Columns.Add("ProgramYear", GetType(Integer))
                ' The default comes from the first row's dteApplication, so the table must hold at
                ' least one row here.
                oMyData.Columns("ProgramYear").DefaultValue = _ProgramYears.ProgramYearFromDate(oMyData.Rows(0)("dteApplication"))
            End If

            SetupLists()

            ' Keys assigned in memory run -1, -2, -3 and so on, so they never overlap zero or
            ' positive keys.
            With oMyData.Columns("ApplicationKey")
                .AutoIncrement = True
                .AutoIncrementSeed = -1
                .AutoIncrementStep = -1
            End With
            ' An omitted ProgramYear is 0 for Integer, so only a nonzero argument overrides the
            ' value in the row.
            If ProgramYear <> Nothing Then _oMyRow("ProgramYear") = ProgramYear
            _ProgramYear = _oMyRow("ProgramYear")

            ' On the first load each child collection is built. On a reload it is refilled. Notes,
            ' Actions, Referrals and Claims are cleared first. Members, IncomeDetails and
            ' TrashStickers are not cleared here.
            If _oMembers Is Nothing Then
                _oMembers = New Members(oMyDataSet.Tables("Members"), oMyDataSet.Tables("IncomeTypes"), Me, sSSN, sFirstName, sLastName, DOB, nProgramType, sMidInitial, sSuffix)
            Else
                _oMembers.Load(oMyDataSet.Tables("Members"), oMyDataSet.Tables("IncomeTypes"), Me)
            End If
            ' IncomeDetails takes the members collection, so Members must be loaded before it.
            If _oIncomeDetails Is Nothing Then
                _oIncomeDetails = New IncomeDetails(oMyDataSet.Tables("IncomeDetails"), Me, _oMembers, oMyDataSet.Tables("IncomeTypes"), oMyDataSet.Tables("IncomePeriods"), oMyDataSet.Tables("IncomeCodes"))
            Else
                _oIncomeDetails.Load(oMyDataSet.Tables("IncomeDetails"), Me, Members, oMyDataSet.Tables("IncomeTypes"), oMyDataSet.Tables("IncomePeriods"), oMyDataSet.Tables("IncomeCodes"))
            End If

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
            If _oMatrix Is Nothing Then
                _oMatrix = New Matrix(Me, False)
            Else
                _oMatrix.SkipCalculation = False
            End If
            CalculateCounts()
            Dim oAgency As New EVDELINAgency.Agency
            Dim dv As DataView
            Dim datFiscalStart As Date
            oAgency.LoadExisting(False)
            dv = New DataView(oAgency.ObjectData)
            Try
                ' If the acting agency is not found, rights come from the user's permissions
                ' alone, with no fiscal-year limit.
                dv.RowFilter = "AgencyKey = " & oUser.ActAsAgencyKey
                If dv.Count > 0 Then
                    datFiscalStart = dv(0).Row("dteFiscalStart")
                    'Me should be limited to app date > datFiscalStart
                    If ApplicationDate < datFiscalStart Then
                        _bIsEAPReadonly = True
                        _bIsCIReadonly = True
                        _bCanEAPDelete = False
                        _bCanCIDelete = False
                    Else
                        _bIsEAPReadonly = Not oUser.CanDoThis(RIAAFunctions.EAPUpdate)
                        _bIsCIReadonly = Not oUser.CanDoThis(RIAAFunctions.CIUpdate)
                        _bCanEAPDelete = oUser.CanDoThis(RIAAFunctions.EAPFullDelete)
                        _bCanCIDelete = oUser.CanDoThis(RIAAFunctions.CIFullDelete)
                    End If
                Else
                    _bIsEAPReadonly = Not oUser.CanDoThis(RIAAFunctions.EAPUpdate)
                    _bIsCIReadonly = Not oUser.CanDoThis(RIAAFunctions.CIUpdate)
                    _bCanEAPDelete = oUser.CanDoThis(RIAAFunctions.EAPFullDelete)
                    _bCanCIDelete = oUser.CanDoThis(RIAAFunctions.CIFullDelete)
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
            ' The validator is created last, after lists, child collections and rights are in
            ' place.
            _oValidator = New AppValidationProvider(Me)
        End Sub

#Region " Lookup Table Setup "
        Private Sub SetupLists()
            Dim oRow As DataRow
            Dim oRowView As DataView
            Dim oRow2 As DataRow
            ' A Static local in an instance method lives per Application object. The code lists
            ' are filled once per object, not once per process.
            Static bSetupDone As Boolean = False
            Try
                If Not bSetupDone Then
                    _oFundSrc.LoadExisting(False)

                    _oPossibleInsuranceTypes = _oCodes.ObjectData(Codes.CodeCategories.InsuranceType)
                    _oPossibleRaceTypes = _oCodes.ObjectData(Codes.CodeCategories.Race)
                    _oPossibleEthnicityTypes = _oCodes.ObjectData(Codes.CodeCategories.Ethnicity)
                    _oPossibleDwellingTypes = _oCodes.ObjectData(Codes.CodeCategories.DwellingType)
                    _oPossibleReferralTypes = _oCodes.ObjectData(Codes.CodeCategories.ReferralType)
                    _oPossibleOwnershipTypes = _oCodes.ObjectData(Codes.CodeCategories.OwnershipType)
                    _opossibleHeatFuelTypes = _oCodes.ObjectData(Codes.CodeCategories.HeatFuelType)
                    _opossiblePrimaryCoolingTypes = _oCodes.ObjectData(Codes.CodeCategories.PrimaryCoolingTypes)
                    _oPossibleEAPApplicationStatusTypes = _oCodes.ObjectData(Codes.CodeCategories.EAPApplicationStatus)
                    _oPossibleSummerCoolApplicationStatusTypes = _oCodes.ObjectData(Codes.CodeCategories.SummerCoolApplicationStatus)
                    _oPossibleSummerFillAPplicationStatusTypes = _oCodes.ObjectData(Codes.CodeCategories.SummerFillApplicationStatus)
                    _oPossibleLocalFundApplicationStatusTypes = _oCodes.ObjectData(Codes.CodeCategories.LocalApplicationStatus)
                    _oPossibleRelationshipTypes = _oCodes.ObjectData(Codes.CodeCategories.Relationship)
                    _oPossibleFamilyTypes = _oCodes.ObjectData(Codes.CodeCategories.FamilyType)
                    _oPossibleOwnerInfo = _oCodes.ObjectData(Codes.CodeCategories.OwnerInfo)
                    _oPossibleCIDwellingType = _oCodes.ObjectData(Codes.CodeCategories.CIDwellingStatus)
                    _oPossibleEdTypes = _oCodes.ObjectData(Codes.CodeCategories.EducationType)
                    _oPossibleClaimTypes = _oCodes.ObjectData(Codes.CodeCategories.ClaimType)
                    _oPossibleClaimStatus = _oCodes.ObjectData(Codes.CodeCategories.ClaimStatus)
                    _oPossibleReferralOptions = _oCodes.ObjectData(Codes.CodeCategories.ReferralOption)
                    _oPossibleLanguages = _oCodes.ObjectData(Codes.CodeCategories.Language)

                    'need to load up full Actions list
                    _oPossibleActions = _oAgencyActions.GetActiveAgencyActions

                    ' Unknown is stored as an empty gender code.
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
                            ' The empty entry lets the field show no choice.
                            .Item("AppliedAt") = ""
                            .Item("AppliedAtDescription") = ""
                        End With
                        .Rows.Add(oRow)
                    End With
                End If

                ' Denial reasons are rebuilt on every call. ToTable gives a separate table, so the
                ' blank row inserted below goes only into this copy and not into the code view.
                oRowView = _oCodes.ObjectData(Codes.CodeCategories.DenialCategories)
                With oRowView
                    _oPossibleDenialReasons = .ToTable
                End With
                oRow2 = _oPossibleDenialReasons.NewRow
                With oRow2
                    .Item("CodeKey") = "-1"
                    .Item("CodeDescription") = " "
                End With
                ' The blank entry, CodeKey -1 with a space as its description, sits at index 0, so
                ' lists bound to this table start with no reason selected.
                _oPossibleDenialReasons.Rows.InsertAt(oRow2, 0)
            Finally
                oRow = Nothing
            End Try
            ' This runs after the Finally block, so it is reached only when setup succeeds. A
            ' setup that throws is retried in full on the next call.
            bSetupDone = True
        End Sub
#End Region

#End Region

    End Class
End Namespace
