Imports DrateRex.BL.EVDELINCodes
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.CymeNia
Imports DrateRex.UTIL
Imports DrateRex.BL.WelleFen.Base

Namespace App
    Partial Public Class Application
        Inherits Base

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
        ''' Setting this does not call MarkDirty.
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
        ''' Reads and writes _bNeedsToSave directly, and setting it does not call MarkDirty.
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

        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property HasCentralApp() As Boolean
            Get
                ' CBool throws InvalidCastException if the column is DBNull.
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

        <ChangesData(False), AppType(AppTypes.EAPApp)> _
        Public ReadOnly Property IsEAPReadOnly() As Boolean
            Get
                ' True when the EAP side is flagged read-only or edit mode is off. Or evaluates
                ' both operands here.
                Return _bIsEAPReadonly Or Not _bEditMode
            End Get
        End Property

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

        <ChangesData(False), AppType(AppTypes.CentralApp)> _
        Public ReadOnly Property IsSharedReadOnly() As Boolean
            Get
                ' And binds tighter than Or, so this reads (CI read-only And EAP read-only) Or not
                ' in edit mode. Shared fields stay editable while edit mode is on and at least one
                ' side is editable.
                Return _bIsCIReadonly And _bIsEAPReadonly Or Not _bEditMode
            End Get
        End Property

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

        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property CanClickSharedButtons() As Boolean
            Get
                ' Buttons stay disabled while validation runs, even when the side is editable.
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

        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property IsEnabledEditButton() As Boolean
            Get
                ' The Edit button is enabled when at least one side is not read-only, whatever the
                ' edit mode.
                Return Not (_bIsEAPReadonly And _bIsCIReadonly)
            End Get
        End Property

        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property IsEnabledDeleteButton() As Boolean
            Get
                ' The second operand is a single Or chain, so deletion needs one side editable and
                ' any one test to hold: the central app is deletable or absent, or the EAP app is
                ' deletable or absent. Example: HasCentralApp True with _bCanCIDelete False still
                ' passes when HasEAPApp is False.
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

        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property AnnualIncome() As Decimal
            Get
                ' Recomputed from the members on every read. Returns 0 when there are none.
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

        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property ApplicationKey() As Int32 ' This would change data
            Get
                Return _oMyRow("ApplicationKey")
            End Get
        End Property
        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property ApplicationKeyDisplay() As String
            Get
                ' A key of -1 displays as "". IIf evaluates both branches, so CStr runs even for
                ' -1.
                Return IIf(_oMyRow("ApplicationKey") = -1, "", CStr(_oMyRow("ApplicationKey")))
            End Get
        End Property

        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property HasNoMembers() As Boolean
            Get
                Return _oMembers.Count <= 0
            End Get
        End Property

        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property HasNoMembersOpposite() As Boolean
            Get
                Return (_oMembers.Count > 0)
            End Get
        End Property

        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property HouseNumber() As String ' This changes data
            Get
                ' Reading replaces DBNull with "" in the row itself. A getter call alone therefore
                ' changes the DataRow without MarkDirty, and an Unchanged row becomes Modified.
                ' The other getters that write a default behave the same way.
                If _oMyRow("HouseNmbr") Is DBNull.Value Then
                    _oMyRow("HouseNmbr") = ""
                End If
                Return _oMyRow("HouseNmbr") + ""
            End Get
            Set(ByVal value As String)
                SetStringValue(_oMyRow, "HouseNmbr", value)
            End Set
        End Property
        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property Address() As String
            Get
                Dim sAddress As String = ""

                sAddress = HouseNumber
                ' Length is converted to Boolean, so Address1 is used when non-empty and Address2
                ' only when Address1 is empty. Example: HouseNumber "12", Address1 "" and Address2
                ' "Apt 3" give "12 Apt 3". An empty house number leaves a leading space.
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
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property ZipCode() As String ' This changes data
            Get
                Return _oMyRow("ZipCode") + ""
            End Get
            Set(ByVal value As String)
                Dim oDV As DataView = Nothing
                Try
                    ' The ZIP is stored before the lookup, so it stays in the row even if ZipInfo
                    ' throws.
                    _oMyRow("ZipCode") = value
                    Dim oZipData As ZipCodes.ZipData = _oZipCodes.ZipInfo(value)
                    ' City is always overwritten from the ZIP data, replacing any typed value.
                    City = oZipData.City
                    oDV = New DataView(_oAgencyCounties.ObjectData)
                    oDV.RowFilter = "CountyKey = " & oZipData.CountyKey.ToString()
                    ' County changes only when the ZIP's county is one of the agency's counties.
                    ' Otherwise the previous county stays.
                    If oDV.Count > 0 Then
                        County = oZipData.CountyKey
                    End If
                    ' The adder and the matrix are refreshed on every ZIP set, even when the
                    ' county did not change.
                    SetCountyRegionalDifferenceAdder()
                    Matrix.RecalcMatrix()
                    MarkDirty()
                Finally
                    ' The view is disposed in Finally, so it is released even when the lookup or
                    ' the recalculation throws.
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
            End Set
        End Property

        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property CountyName() As String ' This changes data
            Get
                ' Static locals are kept per instance. A lookup runs only when _nCounty differs
                ' from the last key that was found. A key missing from the table keeps the
                ' previous name, and key 0 returns "" until some other key has matched.
                Static nPreviousCounty As Int32 = 0
                Static sCountyName As String = ""
                Dim oDT As DataTable = _oAgencyCounties.ObjectData
                Dim aFindKeyArray(0) As Object

                Try
                    If Not nPreviousCounty = _nCounty Then
                        aFindKeyArray(0) = _nCounty
                        ' Rows.Find requires a primary key on the agency counties table and throws
                        ' without one.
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
        ''' Writes the county's RegionalDifferenceAdder into the row's MatrixAdder. A county not in
        ''' the table falls back to the user's MatrixAdder. When _nCounty equals nPreviousCounty (0
        ''' at first), the row is left unchanged.
        ''' </summary>
        Public Sub SetCountyRegionalDifferenceAdder()
            ' Static locals in an instance method are kept per instance, so each Application holds
            ' its own values.
            Static nPreviousCounty As Int32 = 0
            Static nRegionalDifferenceAdder As Decimal = 0
            ' The counties table is read from the path in the CountiesData setting on every call,
            ' before the county check.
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
                ' Returns the area code and the number joined with no separator.
                Return PhoneArea + _oMyRow("PhoneNmbr")
            End Get
            Set(ByVal value As String)
                ' The last 7 characters become the local number and the rest the area code.
                ' Example: "3125551234" gives PhoneArea "312" and PhoneNmbr "5551234", and 7 or
                ' fewer characters clear the area. Characters are counted as given, with no
                ' punctuation removed. A Nothing value throws on Length.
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
                ' DBNull reads as False. Unlike the getters that write defaults, nothing is
                ' written back to the row.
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
                ' A missing number returns "" even when an area code is stored. A missing area
                ' code returns the number alone.
                If IsDBNull(_oMyRow("SMSNmbr")) Then
                    Return ""
                End If
                If IsDBNull(_oMyRow("SMSAreaCode")) Then
                    Return CStr(_oMyRow("SMSNmbr"))
                End If
                Return _oMyRow("SMSAreaCode") + _oMyRow("SMSNmbr")
            End Get
            Set(ByVal value As String)
                ' Parentheses, hyphens and spaces are removed before splitting. Example: "(312)
                ' 555-1234" becomes "3125551234", stored as SMSAreaCode "312" and SMSNmbr
                ' "5551234".
                value = value.Replace("(", "")
                value = value.Replace(")", "")
                value = value.Replace("-", "")
                value = value.Replace(" ", "")
                ' 7 or fewer characters leave SMSAreaCode empty. A Nothing value throws on the
                ' first Replace.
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
                ' DBNull reads as -1, and nothing is written back to the row.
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
                ' The dwelling type is validated before the matrix is recalculated. This runs on
                ' every set, even when the value is unchanged.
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
                _oMyRow("Subsidized") = value
                MarkDirty()
                Matrix.RecalcMatrix()
                ' Here the matrix is recalculated before the subsidized and crisis-amount checks
                ' run.
                Validator.ValidateSubsidized()
                Validator.ValidateCrisisAmount()
            End Set
        End Property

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
        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property SubsidizedHeatIncluded() As Boolean
            Get
                ' Reading this can write False defaults into HeatIncluded and Subsidized through
                ' their getters, and And evaluates both.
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
                _oMyRow("HeatFuelCK") = value
                MarkDirty()
                ' Both heat-source checks run before the recalculation.
                _oValidator.ValidateInoperableHeatSource()
                _oValidator.ValidatePrimaryHeatSource()
                Matrix.RecalcMatrix()
            End Set
        End Property

        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property IsHeatSourceOperable() As Boolean ' This changes data
            Get
                If _oMyRow("HeatSourceisOperable") Is DBNull.Value Then
                    ' Reading with no stored value writes True, so an unset heat source counts as
                    ' operable.
                    _oMyRow("HeatSourceisOperable") = True 'set to True
                End If
                Return CBool(_oMyRow("HeatSourceisOperable"))
            End Get
            Set(ByVal value As Boolean)
                _oMyRow("HeatSourceisOperable") = value
                MarkDirty()
                ' Only the inoperable-heat check runs, and no recalculation follows this change.
                _oValidator.ValidateInoperableHeatSource()
            End Set
        End Property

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
                ' Unlike the primary fuel type, this setter triggers no validation or
                ' recalculation.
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
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property AppliedAt() As String ' This changes data
            Get
                Return _oMyRow("AppliedAt") + ""
            End Get
        End Property

#End Region ' PROPERTIES (MAPPED)

    End Class
End Namespace
