' Checks one application, its head of household (HOH) and its members against local data rules and
' against other applications returned by RIAAWServiceProxy. Each outcome is recorded through
' AssertRule with a rule text, a message and a key: a member's UniqueKey, the HOH's key, or empty
' for application-wide rules. The constructor snapshots agencies, agency counties and restricted
' SSNs into DataTables that later checks search with Rows.Find. ValidateAll runs the
' application-level checks, then walks the members while resetting the shared _oCurrentMember
' before each per-member check, and finally hands off to the validators of the claims, referrals,
' actions, notes and trash stickers. The individual Changed and Validate methods can also be
' called one at a time after an edit; member checks need CurrentMember set first, and many checks
' return early unless the application reports OkToValidate and, for service lookups, IsOnline.
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.CymeNia.RIAAWServiceProxy
Imports DrateRex.BL.Security.RIAAIdentity
Imports ZalvaRio
Imports DrateRex.BL.EVDELINCodes
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.ObtaTro.ClaimTypeSetup
Imports DrateRex.BL.EVDELINFundSrc
Imports DrateRex.BL.DalvoNex.FundingSource
Imports DrateRex.BL.AlleRix.Agency
Imports RIAAException.EVDELINExceptionHandling
Imports DrateRex.BL.EVDELINAgency
Imports System.Math


Namespace App

    Friend Class AppValidationProvider
        Inherits Base

#Region " Member Variables "

        ''' <summary>
        ''' The application being validated; checks read its fields and record results on it through
        ''' AssertRule. Dispose sets it to Nothing, so no check can run on this instance afterwards.
        ''' </summary>
        Private _oApplication As Application
        Private _oMember As Members
        ''' <summary>
        ''' Both keys are read once in the constructor. _nApplicationKey is passed to each service
        ''' lookup, and _sHOHUniqueKey keys HOH-level results such as race, gender, name and
        ''' address. If the application's HOH is replaced later, these still hold the values
        ''' captured at construction.
        ''' </summary>
        Private _nApplicationKey As Integer
        Private _sHOHUniqueKey As String
        ''' <summary>
        ''' All agencies, searched with Rows.Find by AgencyKey in FormatAgencyInformation to build
        ''' the contact block for matches owned by another agency.
        ''' </summary>
        Private _oDTAgencies As DataTable

        ''' <summary>
        ''' Shared cursor for the per-member checks: the public Member methods and the CheckMember
        ''' helpers read it instead of taking a member argument. Some methods assign it as a side
        ''' effect; HOHSSNChanged sets it to the HOH and ValidateMembersIncome leaves it on the last
        ''' member. For that reason callers set it immediately before each member check.
        ''' </summary>
        Private _oCurrentMember As Member
        Private _oAgCounties As AgencyCounties
        ''' <summary>
        ''' Counties served, searched by CountyChanged with the application's County as the single
        ''' key value, so the table needs a primary key on that column.
        ''' </summary>
        Private _oDTAgencyCounties As DataTable
        ''' <summary>
        ''' Kept for the life of the provider because CountyChanged converts the application's
        ''' ZipCode to a county on every call; Dispose releases it.
        ''' </summary>
        Private _oZipCodes As ZipCodes
        Private _oRestrictedSSN As RestrictedSSN
        ''' <summary>
        ''' Restricted SSNs, searched with the SSN string as the single key value by HOHSSNChanged
        ''' and CheckMemberAgainstRestrictedSSN; both treat a Nothing or empty table as not
        ''' restricted.
        ''' </summary>
        Private _oDTRestrictedSSN As DataTable

#End Region

#Region " Validation rule constants "

        ''' <summary>
        ''' Each constant is the first AssertRule argument for one rule. The same text is passed
        ''' both when the rule is raised and when it is asserted as not broken, so both sides must
        ''' use the same constant. Several are also reused as the message text.
        ''' </summary>
        Private Const RULE_HOHNAMEMATCH As String = "There is at least 1 application with a HOH with this name."

        Private Const RULE_MEMBERSSNMATCHESANOTHERMEMBER As String = "Member's SSN was used for a ***Member*** on at least 1 prior application."
        Private Const RULE_MEMBERSSNMATCHESANOTHERHOH As String = "Member's SSN was used for the ***Head of Household*** on at least 1 prior application."
        Private Const RULE_HOHDEMOGRAPHICSMATCH As String = "HOH: There is at least 1 application with a HOH or Member with this name/DOB."
        Private Const RULE_MEMBERDEMOGRAPHICSMATCH As String = "MEMBER: There is at least 1 application with a HOH or Member with this name/DOB."
        Private Const RULE_MEMBERSSNMATCHESHOHSSNONTHISAPP As String = "Member's SSN matches this application's HOH's SSN."
        Private Const RULE_MEMBERSSNMATCHESANOTHERMEMBERONTHISAPP As String = "Member's SSN matches another member's SSN on THIS application."
        Private Const RULE_HOHDOBAFTERTODAY As String = "The HOH's DOB is after today."
        Private Const RULE_MEMBERDOBAFTERTODAY As String = "The member's DOB is after today and more than 9 months from the app date."
        Private Const RULE_HOHDOBTOEARLY As String = "The HOH's DOB is before 1/1/1900."
        Private Const RULE_MEMBERDOBTOEARLY As String = "The member's DOB is before 1/1/1900."
        Private Const RULE_HOHSSNMATCHESANOTHERHOH As String = "HOH's SSN was used for the ***Head of Household*** on at least 1 prior application."
        Private Const RULE_HOHNOGENDER As String = "The HOH's gender is not specified."
        Private Const RULE_HOHNORACE As String = "The HOH's race is not specified."
        Private Const RULE_MEMBERADULTNOINCOME As String = "The member is 18 or older and has zero income"
        Private Const RULE_COUNTYISOUTSIDEOFAGENCY As String = "The county for this application is not in this agencies list of counties served."
        Private Const RULE_COMMUNITYISOUTSIDEOFAGENCY As String = "The community for this application is not in this agencies list of communities served."
        Private Const RULE_HOHSSNISONRESTRICTEDLIST As String = "The SSN for this HOH is on the restricted list."
        Private Const RULE_MEMBERSSNISONRESTRICTEDLIST As String = "The SSN for a member is on the restricted list."
        Private Const RULE_APPLICATIONDATEISTOOOLD As String = "The application date is more than 2 weeks ago."
        Private Const RULE_APPLICATIONDATEISAFTERTODAY As String = "The application date is after today."
        Private Const RULE_MEMBERSSNREQUIRED As String = "The member's SSN is required."
        Private Const RULE_MEMBERFIRSTNAMEREQUIRED As String = "The member's first name is required."
        Private Const RULE_HOHSSNREQUIRED As String = "The HOH's SSN is required."
        Private Const RULE_HOHMUSTHAVEHIGHESTINCOME As String = "The current HOH does not have the highest income"
        Private Const RULE_EAPAPPROVEDSTATUSREQUIREDCOOL As String = "The EAP application status must be set to 'APPROVED' because the Summer Cool has been 'APPROVED'."
        Private Const RULE_EAPAPPROVEDSTATUSREQUIREDFILL As String = "The EAP application status must be set to 'APPROVED' because the Summer Fill has been 'APPROVED'."
        Private Const RULE_STATEWIDEFUNDONCLAIMSWITHOUTEAPAPPROVEDSTATUS As String = "Invalid EAP Status on Application."
        Private Const RULE_LOCALFUNDONCLAIMSWITHOUTEAPORLOCALAPPROVEDSTATUS As String = "Invalid EAP or Local Status on Application."
        Private Const RULE_DWELLINGTYPEINVALID As String = "Invalid Dwelling Type selected."
        Private Const RULE_PRIMARYHEATINVALID As String = "Invalid Primary Heating Source selected."
        Private Const RULE_INCOMELEVELEAPSTATUS As String = "This application has an Income Level greater than 125% and the EAP Status is 'APPROVED'."
        Private Const RULE_CRISISAMOUNTISOVERCRISISLIMIT As String = "The crisis amount entered exceeds the Crisis funding program maximum benefit limit."
        Private Const RULE_PROGRAMYEARNOTSET As String = "Invalid Program Year"
        Private Const RULE_SUBSIDIZEDINVALID As String = "Dwelling is subsidized AND a CRISIS benefit is present."
        Private Const RULE_ELEC_CLAIM_ELEC_INCL As String = "Dwelling has elecric included and there is an electric claim."
        Private Const RULE_HEAT_CLAIM_HEAT_INCL As String = "Dwelling has heat included and there is a heat claim."
        Private Const RULE_ZERO_INCOME As String = "Total household income is $0."
        Private Const RULE_CFL_REQUIRED_PARAMETERS As String = "If CFL Program is checked, year built and an electric account number are required."
        Private Const RULE_CFL_IS_AVAILABLE As String = "This application qualifies for CFL program"
        Private Const RULE_OWNERSHIPREQUIRED As String = "The home's ownership must be set for all APPROVED EAP applications."
        Private Const RULE_MEMBERISONINELIGIBLECLIENTSLIST As String = "Either the SSN or the First Name, Last Name, and DOB combination is on the ineligible client list."
        Private Const RULE_MEMBER_INCOME_CALCULATOR_NOT_EQUAL As String = "If the Income Calculator is used then the income total must equal the member annual income."
        Private Const RULE_CRISIS_CLAIM_ON_SUBSIDIZED_HOUSEHOLD As String = "Crisis claims on subsidized households must equal zero."
        Private Const RULE_HEAT_SOURCE_INOPERABLE_WITH_NON_ZERO_CLAIMS As String = "An application cannot have an inoperable heat source and a total value of claims that is non-zero."
        Private Const RULE_BUDGET_BILLING_CHECKED As String = "An application must have budget billing set."
        Private Const RULE_APPLIED_AT_NOT_NULL As String = "Application taken method must be specified"
        Private Const RULE_OPT_IN_TEXT_AND_OR_EMAIL As String = "Email/Text notification is marked with no email or text information"

#End Region

        ''' <summary>
        ''' Filled on first use by CheckMemberAgainstIneligibleClients and then reused for every
        ''' member and every later call on this instance, so changes to the list made after that
        ''' first load are not seen here.
        ''' </summary>
        Private IneligibleClients As DataTable

        ''' <summary>
        ''' Lets a caller pick the member before calling MemberSSNChanged, MemberDOBChanged,
        ''' MemberFirstNameChanged, MemberDemographicsChanged or AdultMemberIncomeChanged. Each of
        ''' these throws when the member is Nothing, unless one of its earlier guards returns first.
        ''' </summary>
        Public Property CurrentMember() As Member
            Get
                Return _oCurrentMember
            End Get
            Set(ByVal value As Member)
                _oCurrentMember = value
            End Set
        End Property

        ''' <summary>
        ''' Requires an application whose HOH is set, since the HOH key is read immediately.
        ''' Agencies, agency counties and restricted SSNs are each loaded through a lookup object;
        ''' the ObjectData table is kept and the wrapper released. The tables are therefore a
        ''' snapshot taken when this provider is built, and a provider created before a data change
        ''' keeps validating against the older data.
        ''' </summary>
        Public Sub New(ByRef Application As Application)
            Dim aAgency As New Agency

            _oApplication = Application
            _nApplicationKey = _oApplication.ApplicationKey
            _sHOHUniqueKey = _oApplication.HOH.UniqueKey.ToString

            aAgency.LoadExisting(False)
            _oDTAgencies = aAgency.ObjectData
            aAgency = Nothing

            'Agency counties
            _oAgCounties = New AgencyCounties
            _oAgCounties.LoadExisting(False)
            _oDTAgencyCounties = _oAgCounties.ObjectData
            _oAgCounties = Nothing

            'ZipCode codes
            _oZipCodes = New ZipCodes

            'Load up Restriced SSN
            _oRestrictedSSN = New RestrictedSSN(False)
            _oRestrictedSSN.LoadExisting(False)
            _oDTRestrictedSSN = _oRestrictedSSN.ObjectData
            _oRestrictedSSN = Nothing
        End Sub

        ''' <summary>
        ''' Full pass over the application. An IsNotOnlineException from any step is swallowed and
        ''' ends the pass at that step, so the remaining steps are skipped and their previous
        ''' results stay as they were. Any other exception is rethrown to the caller.
        ''' </summary>
        Public Sub ValidateAll()
            Try
                ' Application-level checks run first. When HOHSSNChanged gets past its guards it
                ' leaves _oCurrentMember on the HOH. ValidateHOHIncome, further down, reads the
                ' member rows through that member's ObjectData.
                HOHGenderChanged()
                HOHRaceChanged()

                AddressChanged()
                CountyChanged()

                HOHNameChanged()
                HOHSSNChanged()
                StatusChanged()
                ValidateDwellingType()
                ValidatePrimaryHeatSource()
                ValidateIncomeLevelEAPStatus()
                ValidateCrisisAmount()
                ValidateProgramYear()
                ValidateSubsidized()
                ValidateElecIncl()
                ValidateHeatIncl()
                ValidateZeroIncome()
                ValidateMemberIncomeAndIncomeCalculatorIncome()
                ValidateHOHIncome()
                ValidateBudgetBilling()
                ValidateAppliedLocation()
                ValidateCFLChk()
                ValidateNotifications()

                ' The HOH gets its own demographics pass with IsHOH True. When the HOH member also
                ' reports IsHOH, the result is recorded under the HOH rule text rather than the
                ' member one.
                _oCurrentMember = _oApplication.HOH
                MemberDemographicsChanged(True)

                ' The same member is assigned before each check in this loop, so every check reads
                ' aMember regardless of what an earlier check left in the field.
                For Each aMember As Member In _oApplication.Members
                    _oCurrentMember = aMember
                    MemberDemographicsChanged(False)

                    _oCurrentMember = aMember
                    MemberDOBChanged()

                    _oCurrentMember = aMember
                    MemberSSNChanged()

                    _oCurrentMember = aMember
                    MemberFirstNameChanged()

                    _oCurrentMember = aMember
                    CheckMemberSSN()

                    CheckMemberFirstName()

                    _oCurrentMember = aMember
                    CheckMemberAgainstRestrictedSSN()

                    _oCurrentMember = aMember
                    AdultMemberIncomeChanged()

                    _oCurrentMember = aMember
                    CheckMemberAgainstIneligibleClients()
                Next

                _oApplication.ShouldCalcPrevSummerFill = True
                _oApplication.ShouldCheckPrevAirCon = True
                _oApplication.ShouldCheckPrevClaimAcctNmbr = True

                ' The child collections are validated last, after the application and member
                ' results have been recorded and after the three Should flags above have been set
                ' on the application.
                _oApplication.Claims.ValidateAll()
                _oApplication.Referrals.Validate()
                _oApplication.Actions.Validate()
                _oApplication.Notes.Validate()
                _oApplication.TrashStickers.Validate()

            Catch isNotOnlineEx As IsNotOnlineException
                'User is offline so just skip it
            Catch ex As Exception
                Throw
            End Try
        End Sub

        ''' <summary>
        ''' A Race2 value of 0 is treated as not chosen and any nonzero key passes. The result is
        ''' keyed to the HOH key captured in the constructor.
        ''' </summary>
        Public Sub HOHRaceChanged()
            If Not _oApplication.OkToValidate Then Exit Sub
            If Not _oApplication.IsOnline Then Exit Sub

            _oApplication.AssertRule(RULE_HOHNORACE, (_oApplication.HOH.Race2 = 0), True, False, "The Race for the HOH is required.", _sHOHUniqueKey)

        End Sub

        Public Sub HOHGenderChanged()
            If Not _oApplication.OkToValidate Then Exit Sub
            If Not _oApplication.IsOnline Then Exit Sub
            ' A deleted HOH row is skipped, because reading current values from a deleted DataRow
            ' raises DeletedRowInaccessibleException.
            If _oApplication.HOH.MyRow.RowState = DataRowState.Deleted Then Exit Sub

            _oApplication.AssertRule(RULE_HOHNOGENDER, (_oApplication.HOH.Gender = ""), True, False, "The Gender for the HOH is required.", _sHOHUniqueKey)

        End Sub

        ''' <summary>
        ''' Looks up other applications whose HOH has the same first and last name. When any are
        ''' found, the rule is raised with a message that numbers each match; when none are found,
        ''' it is asserted as not broken with an empty message. A service exception, including
        ''' IsNotOnlineException, is not caught here and propagates to the caller after the Finally
        ''' block disposes the table.
        ''' </summary>
        Public Sub HOHNameChanged()
            If Not _oApplication.OkToValidate Then Exit Sub
            If Not _oApplication.IsOnline Then Exit Sub

            Dim oDT As DataTable = Nothing
            Dim oRow As DataRow
            Dim sFirstName As String
            Dim sLastName As String
            Dim cntr As Integer = 0
            Dim aRow(0) As Object
            Dim nTotalMatches As Integer = 0

            Dim sMsgText As String = "There is a Head of Household with this name on "
            Dim sRuleDescription As String
            Dim sAppStatus As String

            Try
                sFirstName = _oApplication.HOH.FirstName
                sLastName = _oApplication.HOH.LastName
                ' Multiplying the lengths makes the test zero when either name is empty: "Ann" and
                ' "" give 3 * 0 = 0, and the check returns without touching the rule.
                If sFirstName.Length * sLastName.Length = 0 Then Exit Sub

                ' Both names, this application's key and its program year are sent to the service,
                ' and the decompressed table has one row per matching application.
                oDT = DeCompressDataTable(RIAAWServiceProxy.GetHOHByName(sFirstName, sLastName, True, _nApplicationKey, _oApplication.ProgramYear))

                sRuleDescription = RULE_HOHNAMEMATCH

                If Not oDT Is Nothing AndAlso oDT.Rows.Count <> 0 Then
                    nTotalMatches = oDT.Rows.Count

                    ' With one match the header ends "another application."; with 3 it reads "on 3
                    ' other applications", and the blocks are titled "Application 1 information:",
                    ' "Application 2 information:" and so on.
                    If nTotalMatches = 1 Then
                        sMsgText = sMsgText & "another application."
                    Else
                        sMsgText = sMsgText & nTotalMatches.ToString & " other applications"
                    End If

                    For Each oRow In oDT.Rows
                        cntr += 1

                        sMsgText &= ControlChars.NewLine
                        sMsgText &= ControlChars.NewLine

                        If nTotalMatches > 1 Then
                            sMsgText &= "Application " & cntr.ToString & " information:" & ControlChars.NewLine
                        Else
                            sMsgText &= "Application information:" & ControlChars.NewLine
                        End If

                        ' Matches owned by this agency show the other HOH's details. Matches from
                        ' another agency show only that agency's contact block plus the
                        ' application's date and status, built from AgencyKey, so AgencyKey must
                        ' exist in _oDTAgencies.
                        If CBool(oRow("ForThisAgency")) Then
                            sMsgText &= FormatHOHInformation(oRow)
                        Else
                            sAppStatus = ""
                            If Not IsDBNull(oRow("AppStatus")) Then
                                sAppStatus = oRow("AppStatus").ToString
                            End If
                            sMsgText &= FormatAgencyInformation(CInt(oRow("AgencyKey")), CDate(oRow("dteApplication")), sAppStatus)
                        End If
                    Next

                    'So the rule is broken but we have a message
                    _oApplication.AssertRule(sRuleDescription, True, True, True, sMsgText, _sHOHUniqueKey)
                Else
                    _oApplication.AssertRule(sRuleDescription, False, True, True, "", _sHOHUniqueKey)
                End If

            Finally
                ' Runs on every exit, including the early return for a blank name, so the
                ' decompressed table is disposed whether or not the rule was asserted.
                oRow = Nothing
                If Not oDT Is Nothing Then
                    oDT.Dispose()
                    oDT = Nothing
                End If
            End Try
        End Sub

        ''' <summary>
        ''' Looks up other applications whose HOH has this HOH's SSN. Then, for users without the
        ''' EditAppsWithRestrictedSSN permission, it checks the SSN against the restricted list.
        ''' Like HOHNameChanged, it lets service exceptions propagate.
        ''' </summary>
        Public Sub HOHSSNChanged()
            If Not _oApplication.OkToValidate Then Exit Sub
            If Not _oApplication.IsOnline Then Exit Sub

            Dim oDT As DataTable = Nothing
            Dim oRow As DataRow
            Dim bForThisAgency As Boolean
            Dim sMsgText As String = "There is a Head of Household with this SSN on "
            Dim cntr As Integer = 0
            Dim nTotalMatches As Integer = 0
            Dim nProgramYear As Integer
            Dim SSN As String
            Dim sMemberKey As String
            Dim sRuleDescription As String
            Dim sAppStatus As String

            Try
                ' As a side effect _oCurrentMember is left pointing at the HOH;
                ' FormatCurrentMemberInformation below reads that field to describe the HOH.
                _oCurrentMember = _oApplication.HOH
                SSN = _oCurrentMember.SSN
                nProgramYear = _oApplication.ProgramYear
                ' Unlike CheckMemberAgainstHOH, no SSN value is filtered out here, so a blank SSN
                ' is sent to the service as it is.
                oDT = DeCompressDataTable(RIAAWServiceProxy.GetHOHBySSN(SSN, False, _nApplicationKey, nProgramYear))

                sMemberKey = _oCurrentMember.UniqueKey.ToString
                sRuleDescription = RULE_HOHSSNMATCHESANOTHERHOH

                If Not oDT Is Nothing AndAlso oDT.Rows.Count <> 0 Then
                    nTotalMatches = oDT.Rows.Count

                    If nTotalMatches = 1 Then
                        sMsgText &= "another application."
                    Else
                        sMsgText &= oDT.Rows.Count.ToString & " other applications"
                    End If

                    'Need to identify this members SSN and the name
                    sMsgText &= ControlChars.NewLine
                    sMsgText &= ControlChars.NewLine
                    sMsgText &= FormatCurrentMemberInformation()

                    For Each oRow In oDT.Rows
                        ' bForThisAgency latches True if any matching row belongs to this agency,
                        ' and its negation becomes the fourth AssertRule argument. With one match
                        ' for this agency and two for others, False is passed.
                        If CBool(oRow("ForThisAgency")) Then bForThisAgency = True

                        cntr += 1

                        sMsgText &= ControlChars.NewLine
                        sMsgText &= ControlChars.NewLine

                        If nTotalMatches > 1 Then
                            sMsgText &= "Application " & cntr.ToString & " information:" & ControlChars.NewLine
                        Else
                            sMsgText &= "Application information:" & ControlChars.NewLine
                        End If

                        If CBool(oRow("ForThisAgency")) Then
                            sMsgText &= FormatHOHInformation(oRow)
                        Else
                            sAppStatus = ""
                            If Not IsDBNull(oRow("AppStatus")) Then
                                sAppStatus = oRow("AppStatus").ToString
                            End If
                            sMsgText &= FormatAgencyInformation(CInt(oRow("AgencyKey")), CDate(oRow("dteApplication")), sAppStatus)
                        End If
                    Next

                    'So the rule is broken but we have a message
                    _oApplication.AssertRule(sRuleDescription, True, True, Not bForThisAgency, sMsgText, sMemberKey)

                Else
                    _oApplication.AssertRule(sRuleDescription, False, True, False, "", sMemberKey)
                End If

                ' For a user who has the permission, the restricted rule is not asserted at all,
                ' so any earlier result for it stays as it was.
                If Not oUser.CanDoThis(RIAAFunctions.EditAppsWithRestrictedSSN) Then

                    Dim keys(0) As Object
                    keys(0) = SSN

                    sMsgText = "You do not have the proper security privileges to view/edit applications when the HOH's SSN is on the restricted list."
                    ' The AndAlso chain stops before Rows.Find when the table is Nothing or empty.
                    ' Otherwise Find needs a primary key on the table and uses the SSN as its
                    ' single key value.
                    _oApplication.AssertRule(RULE_HOHSSNISONRESTRICTEDLIST, _oDTRestrictedSSN IsNot Nothing AndAlso _oDTRestrictedSSN.Rows.Count > 0 AndAlso _oDTRestrictedSSN.Rows.Find(keys) IsNot Nothing, True, False, sMsgText, sMemberKey)
                End If
            Finally
                oRow = Nothing
                If Not oDT Is Nothing Then
                    oDT.Dispose()
                    oDT = Nothing
                End If
            End Try
        End Sub

        ''' <summary>
        ''' Runs the SSN checks for the current member in two stages. The local checks (required,
        ''' restricted list, duplicates within this application) run even offline. The service
        ''' lookups against other applications run only when the application is online. Returns
        ''' without asserting anything when OkToValidate is false.
        ''' </summary>
        Public Sub MemberSSNChanged()
            If Not _oApplication.OkToValidate Then Exit Sub
            If _oCurrentMember Is Nothing Then Throw New Exception("There is no current member set")

            Dim sSSN As String
            Dim sMemberKey As String

            sSSN = _oCurrentMember.SSN
            sMemberKey = _oCurrentMember.UniqueKey.ToString

            CheckMemberSSN()

            CheckMemberAgainstRestrictedSSN()

            CheckMemberAgainstThisAppsHOH(sSSN, sMemberKey)
            CheckMemberAgainstThisAppsMembers()

            ' Everything below needs the service; returning here leaves the cross-application
            ' results from the last online run unchanged.
            If Not _oApplication.IsOnline Then Exit Sub

            CheckMemberAgainstHOH(sSSN, sMemberKey)
            CheckMemberAgainstOtherMembers(sSSN, sMemberKey)
            CheckMemberAgainstIneligibleClients()
        End Sub

        ''' <summary>
        ''' Looks up other applications that have a HOH or member with the same first name, last
        ''' name and DOB. The IsHOH argument only chooses the rule text: the HOH text is used when
        ''' it is True and the current member also reports IsHOH, otherwise the member text is used.
        ''' The message wording follows the member's own IsHOH.
        ''' </summary>
        Public Sub MemberDemographicsChanged(ByVal IsHOH As Boolean)
            If Not _oApplication.OkToValidate Then Exit Sub
            If Not _oApplication.IsOnline Then Exit Sub

            Dim oDT As DataTable = Nothing
            Dim oRow As DataRow
            Dim sMsgText As String = ""
            Dim cntr As Integer = 0
            Dim aRow(0) As Object
            Dim nTotalMatches As Integer = 0
            Dim dDOB As Date
            Dim bHOH As Boolean
            Dim sSSN As String
            Dim sMemberKey As String
            Dim sFirstName As String
            Dim sLastName As String
            Dim sMemberOrHOH As String
            Dim sOtherApp As String
            Dim sRuleDescription As String
            Dim sAppStatus As String

            'At this point the error is flagged if there is a problem
            If _oCurrentMember Is Nothing Then Throw New Exception("There is no current member set")
            'Return if a name or birthdate is not set
            Try
                sFirstName = _oCurrentMember.FirstName
                sLastName = _oCurrentMember.LastName
                ' A missing birthdate string is mapped to a sentinel just before 1900, so the
                ' guard below treats it like any earlier date and returns without a lookup.
                If _oCurrentMember.BirthdateString Is Nothing Then
                    dDOB = #12/31/1899#
                Else
                    dDOB = _oCurrentMember.BirthDate
                End If
                bHOH = _oCurrentMember.IsHOH
                sMemberKey = _oCurrentMember.UniqueKey.ToString()

                ' Same zero-product test as HOHNameChanged: a blank first or last name returns
                ' without asserting anything.
                If sFirstName.Length * sLastName.Length = 0 Then Exit Sub
                If dDOB = #12/31/1899# OrElse dDOB < #1/1/1900# Then Exit Sub

                Try
                    ' Only this call is guarded for offline use here; returning leaves the earlier
                    ' result for this member in place.
                    oDT = DeCompressDataTable(RIAAWServiceProxy.GetHOHByDemographics(sFirstName, sLastName, dDOB, False, _nApplicationKey, _oApplication.ProgramYear))
                Catch isNotOnlineEx As IsNotOnlineException
                    'User is offline so just skip it
                    Exit Sub
                End Try

                If bHOH AndAlso IsHOH = True Then
                    sRuleDescription = RULE_HOHDEMOGRAPHICSMATCH
                Else
                    sRuleDescription = RULE_MEMBERDEMOGRAPHICSMATCH
                End If

                If Not oDT Is Nothing AndAlso oDT.Rows.Count <> 0 Then
                    nTotalMatches = oDT.Rows.Count
                    sMsgText = "For the"
                    If bHOH Then
                        sMsgText &= " HOH"
                    Else
                        sMsgText &= " Member"
                    End If
                    sMsgText &= ", " & sFirstName & " " & sLastName & ", there"

                    If nTotalMatches = 1 Then
                        sMsgText &= " is 1 other application that has"
                    Else
                        sMsgText &= " are " & nTotalMatches.ToString & " other applications that have"
                    End If

                    sMsgText &= " a HOH or Member with the same name and DOB"

                    For Each oRow In oDT.Rows
                        cntr += 1

                        sMsgText &= ControlChars.NewLine
                        sMsgText &= ControlChars.NewLine

                        If nTotalMatches > 1 Then
                            sMsgText &= "Application " & cntr.ToString & " information:" & ControlChars.NewLine
                        Else
                            sMsgText &= "Application information:" & ControlChars.NewLine
                        End If

                        If CBool(oRow("ForThisAgency")) Then

                            sMsgText &= FormatHOHInformation(oRow)

                            'Need to identify this members SSN and the name
                            sMsgText &= ControlChars.NewLine
                            sMsgText &= "The household member name/SSN is listed as:"

                            sMsgText &= ControlChars.NewLine & "Name: " & oRow("MemberName")
                            ' Adds "(HOH)" when the matching row's HOH and member person keys are
                            ' equal, meaning the matched person was that application's head of
                            ' household.
                            If oRow("HOHPersonKey") = oRow("MemberPersonKey") Then
                                sMsgText &= " (HOH)"
                            End If
                            sMsgText &= ControlChars.NewLine & "SSN: " & FormatSSN(CStr(oRow("MemberSSN")))
                            sMsgText &= ControlChars.NewLine & "DOB: " & CDate(oRow("MemberDOB")).ToShortDateString()
                        Else
                            sAppStatus = ""
                            If Not IsDBNull(oRow("AppStatus")) Then
                                sAppStatus = oRow("AppStatus").ToString
                            End If
                            sMsgText &= FormatAgencyInformation(CInt(oRow("AgencyKey")), CDate(oRow("dteApplication")), sAppStatus)
                        End If
                    Next

                    'So the rule is broken but we have a message
                    If bHOH Then
                        ' For a HOH with a name/DOB match, the plain name-match rule on the HOH
                        ' key is asserted as not broken, leaving only the name/DOB result raised.
                        ' When there is no name/DOB match, the HOH branch below reruns
                        ' HOHNameChanged, so the name-only check is evaluated again.
                        _oApplication.AssertRule(RULE_HOHNAMEMATCH, False, True, True, "", _sHOHUniqueKey)
                    End If
                    _oApplication.AssertRule(sRuleDescription, True, True, True, sMsgText, sMemberKey)
                Else
                    _oApplication.AssertRule(sRuleDescription, False, True, True, "", sMemberKey)

                    If bHOH Then
                        HOHNameChanged()
                    End If
                End If
            Finally
                oRow = Nothing
                If Not oDT Is Nothing Then
                    oDT.Dispose()
                    oDT = Nothing
                End If
            End Try
        End Sub

        ''' <summary>
        ''' Checks the current member's DOB range. For the HOH, the DOB must be neither after today
        ''' nor before 1900. For other members the upper limit is the application date plus 9
        ''' months: a DOB exactly 9 months after the application date passes, and one a day later
        ''' breaks the rule.
        ''' </summary>
        Public Sub MemberDOBChanged()
            If Not _oApplication.OkToValidate Then Exit Sub
            If Not _oApplication.IsOnline Then Exit Sub
            If _oCurrentMember Is Nothing Then Throw New Exception("There is no current member set")

            Dim dDOB As DateTime
            Dim sMemberKey As String
            Dim sFullName As String

            dDOB = _oCurrentMember.BirthDate
            sFullName = _oCurrentMember.FullName
            sMemberKey = _oCurrentMember.UniqueKey.ToString()

            If _oCurrentMember.IsHOH Then
                _oApplication.AssertRule(RULE_HOHDOBAFTERTODAY, dDOB > Date.Today, True, False, "The DOB for HOH, " & sFullName & ", is after today.", sMemberKey)
                _oApplication.AssertRule(RULE_HOHDOBTOEARLY, dDOB < #1/1/1900#, True, False, "The DOB for HOH, " & sFullName & ", is before 1/1/1900.", sMemberKey)
            Else
                'Need to allow for infant members who's DOBs are >9 months in the future.
                _oApplication.AssertRule(RULE_MEMBERDOBAFTERTODAY, dDOB > _oApplication.ApplicationDate.AddMonths(9), True, False, "The DOB for member, " & sFullName & ", is greater than 9 months from the app date.", sMemberKey)
                _oApplication.AssertRule(RULE_MEMBERDOBTOEARLY, dDOB < #1/1/1900#, True, False, "The DOB for member, " & sFullName & ", is before 1/1/1900.", sMemberKey)
            End If
        End Sub

        ''' <summary>
        ''' Raises a rule when a member other than the HOH is 18 or older and has an annual income
        ''' of exactly 0. For the HOH or a member under 18, this method neither raises nor clears
        ''' the rule, so a result from an earlier call stays in place, for instance after the age is
        ''' corrected.
        ''' </summary>
        Public Sub AdultMemberIncomeChanged()
            If Not _oApplication.OkToValidate Then Exit Sub
            If Not _oApplication.IsOnline Then Exit Sub
            If _oCurrentMember Is Nothing Then Throw New Exception("There is no current member set")

            Dim aIncome As Decimal
            Dim sMemberKey As String
            Dim sFullName As String

            sFullName = _oCurrentMember.FullName
            sMemberKey = _oCurrentMember.UniqueKey.ToString()
            aIncome = _oCurrentMember.AnnualIncome

            ' And evaluates both sides, so Age is read even for the HOH.
            If Not _oCurrentMember.IsHOH And _oCurrentMember.Age >= 18 Then
                _oApplication.AssertRule(RULE_MEMBERADULTNOINCOME, (aIncome = 0), False, True, "The income for member, " & sFullName & ", is zero.", sMemberKey)
            End If
        End Sub

        ''' <summary>
        ''' Whitespace-only names count as missing because the name is trimmed before the
        ''' comparison. ValidateAll calls CheckMemberFirstName instead, which asserts the same rule
        ''' and message without this method's OkToValidate guard.
        ''' </summary>
        Public Sub MemberFirstNameChanged()
            If Not _oApplication.OkToValidate Then Exit Sub
            If _oCurrentMember Is Nothing Then Throw New Exception("There is no current member set")

            Dim sFirstName As String

            sFirstName = _oCurrentMember.FirstName

            _oApplication.AssertRule(RULE_MEMBERFIRSTNAMEREQUIRED, Trim(_oCurrentMember.FirstName) = "", True, False, "The first name for the member is required.", _oCurrentMember.UniqueKey.ToString)
        End Sub

        ''' <summary>
        ''' Only an empty SSN counts as missing; values such as 000000000 satisfy this check. The
        ''' HOH and other members get separate rule texts, and the member message names the person.
        ''' </summary>
        Private Sub CheckMemberSSN()
            If _oCurrentMember Is Nothing Then Throw New Exception("There is no current member set")

            If _oCurrentMember.IsHOH Then
                _oApplication.AssertRule(RULE_HOHSSNREQUIRED, _oCurrentMember.SSN = "", True, False, "The SSN for the HOH is required.", _oCurrentMember.UniqueKey.ToString())
            Else
                _oApplication.AssertRule(RULE_MEMBERSSNREQUIRED, _oCurrentMember.SSN = "", True, False, "The SSN for member, " & _oCurrentMember.FullName & ", is required.", _oCurrentMember.UniqueKey.ToString())
            End If
        End Sub

        ''' <summary>
        ''' Same test and message as MemberFirstNameChanged, but with no OkToValidate guard;
        ''' ValidateAll calls it directly.
        ''' </summary>
        Private Sub CheckMemberFirstName()
            If _oCurrentMember Is Nothing Then Throw New Exception("There is no current member set")

            _oApplication.AssertRule(RULE_MEMBERFIRSTNAMEREQUIRED, Trim(_oCurrentMember.FirstName) = "", True, False, "The first name for the member is required.", _oCurrentMember.UniqueKey.ToString)
        End Sub


        ''' <summary>
        ''' Raises the restricted-SSN rule for a non-HOH member whose SSN is in the restricted
        ''' table, for users without EditAppsWithRestrictedSSN. The HOH is skipped here;
        ''' HOHSSNChanged asserts the separate HOH rule.
        ''' </summary>
        Private Sub CheckMemberAgainstRestrictedSSN()
            If _oCurrentMember Is Nothing Then Throw New Exception("There is no current member set")

            ' The values 000000000 and 999999999, a privileged user, and the HOH each return
            ' without asserting, so in those cases any earlier result for the member stays
            ' unchanged.
            If _oCurrentMember.SSN <> "000000000" Then
                If _oCurrentMember.SSN = "999999999" Then Exit Sub
                If oUser.CanDoThis(RIAAFunctions.EditAppsWithRestrictedSSN) Then Exit Sub
                If _oCurrentMember.IsHOH Then Exit Sub

                Dim sMsgText As String = "You do not have the proper security privileges to view/edit applications when a member's SSN is on the restricted list."
                Dim keys(0) As Object
                Dim sMemberKey As String

                sMemberKey = _oCurrentMember.UniqueKey.ToString
                keys(0) = _oCurrentMember.SSN
                ' Same guarded lookup as in HOHSSNChanged: a missing or empty table means not
                ' restricted; otherwise Rows.Find uses the SSN as the single primary-key value.
                _oApplication.AssertRule(RULE_MEMBERSSNISONRESTRICTEDLIST, _oDTRestrictedSSN IsNot Nothing AndAlso _oDTRestrictedSSN.Rows.Count > 0 AndAlso _oDTRestrictedSSN.Rows.Find(keys) IsNot Nothing, True, False, sMsgText, sMemberKey)
            End If
        End Sub

        ''' <summary>
        ''' Checks whether the current member's SSN was used for the HOH of another application,
        ''' keying the result by _oCurrentMember rather than the MemberKey argument. A blank SSN
        ''' clears the rule at once. The values 000000000 and 999999999 skip the lookup, leave oDT
        ''' as Nothing and so reach the not-broken branch. Going offline returns with the earlier
        ''' result left in place.
        ''' </summary>
        Private Sub CheckMemberAgainstHOH(ByVal SSN As String, ByVal MemberKey As String)
            Dim oDT As DataTable = Nothing
            Dim oRow As DataRow
            Dim sMsgText As String = ""
            Dim sMsgPrefix As String = "There is a Head of Household with this SSN on "
            Dim cntr As Integer = 0
            Dim nTotalMatches As Integer = 0
            Dim sRuleDescription As String
            Dim sMemberKey As String = _oCurrentMember.UniqueKey.ToString
            Dim nProgramYear As Integer
            Dim sAppStatus As String

            'Return if the social security number is blank
            If SSN = "" Then
                _oApplication.AssertRule(RULE_MEMBERSSNMATCHESANOTHERHOH, False, True, True, "", sMemberKey)
                Exit Sub
            End If

            ' causing problems on new application get application history
            nProgramYear = _oApplication.ProgramYear
            Try
                If SSN <> "000000000" And SSN <> "999999999" Then
                    oDT = DeCompressDataTable(RIAAWServiceProxy.GetHOHBySSN(SSN, False, _nApplicationKey, nProgramYear))
                End If
            Catch isNotOnlineEx As IsNotOnlineException
                'User is offline so just skip it
                Exit Sub
            End Try

            Try

                sRuleDescription = RULE_MEMBERSSNMATCHESANOTHERHOH

                ' A header describing the current member comes first, followed by one numbered
                ' block per match. A member with two matches gets the header, the member block,
                ' then "Application 1" and "Application 2" blocks in that order.
                If Not oDT Is Nothing AndAlso oDT.Rows.Count <> 0 Then
                    nTotalMatches = oDT.Rows.Count

                    If nTotalMatches = 1 Then
                        sMsgPrefix = sMsgPrefix & "another application."
                    Else
                        sMsgPrefix = sMsgPrefix & oDT.Rows.Count.ToString & " other applications"
                    End If

                    'Need to identify this members SSN and the name
                    sMsgPrefix = sMsgPrefix & ControlChars.NewLine & ControlChars.NewLine

                    sMsgPrefix = sMsgPrefix & FormatCurrentMemberInformation()

                    For Each oRow In oDT.Rows
                        cntr += 1

                        sMsgPrefix &= ControlChars.NewLine & ControlChars.NewLine

                        If nTotalMatches > 1 Then
                            sMsgPrefix = sMsgPrefix & "Application " & cntr.ToString & " information:" & ControlChars.NewLine
                        Else
                            sMsgPrefix = sMsgPrefix & "Application information:" & ControlChars.NewLine
                        End If

                        If CBool(oRow("ForThisAgency")) Then
                            sMsgPrefix &= FormatHOHInformation(oRow)

                        Else
                            sAppStatus = ""
                            If Not IsDBNull(oRow("AppStatus")) Then
                                sAppStatus = oRow("AppStatus").ToString
                            End If
                            sMsgPrefix &= FormatAgencyInformation(CInt(oRow("AgencyKey")), CDate(oRow("dteApplication")), sAppStatus)
                        End If
                    Next

                    'So the rule is broken but we have a message
                    _oApplication.AssertRule(sRuleDescription, True, True, True, sMsgPrefix, sMemberKey)
                Else
                    _oApplication.AssertRule(sRuleDescription, False, True, True, "", sMemberKey)
                End If

            Finally
                oRow = Nothing
                If Not oDT Is Nothing Then
                    oDT.Dispose()
                    oDT = Nothing
                End If
            End Try
        End Sub

        ''' <summary>
        ''' Checks whether the current member's SSN was used for a member of another application,
        ''' through GetMembersBySSN. Blank, 000000000 and 999999999 clear the rule without a lookup,
        ''' and going offline returns and keeps the earlier result. The key is read from
        ''' _oCurrentMember rather than the MemberKey argument.
        ''' </summary>
        Private Sub CheckMemberAgainstOtherMembers(ByVal SSN As String, ByVal MemberKey As String)
            Dim oDT As DataTable
            Dim oRow As DataRow
            Dim sMsgText As String = ""
            Dim sMemberOrHOH As String
            Dim sOtherApp As String
            Dim cntr As Integer = 0
            Dim nTotalMatches As Integer = 0
            Dim sRuleDescription As String = ""
            Dim sMemberKey As String = ""
            Dim sAppStatus As String

            'Return if the social security number is blank
            sMsgText = "There is a member with this SSN on "
            If SSN = "" Or SSN = "000000000" Or SSN = "999999999" Then
                _oApplication.AssertRule(RULE_MEMBERSSNMATCHESANOTHERMEMBER, False, True, True, "", _oCurrentMember.UniqueKey.ToString)
                Exit Sub
            End If


            Try
                oDT = DeCompressDataTable(RIAAWServiceProxy.GetMembersBySSN(SSN, False, _nApplicationKey, _oApplication.ProgramYear))
            Catch isNotOnlineEx As IsNotOnlineException
                'User is offline so just skip it
                Exit Sub
            End Try

            Try

                sMemberKey = _oCurrentMember.UniqueKey.ToString
                sRuleDescription = RULE_MEMBERSSNMATCHESANOTHERMEMBER

                If Not oDT Is Nothing AndAlso oDT.Rows.Count <> 0 Then
                    nTotalMatches = oDT.Rows.Count

                    If nTotalMatches = 1 Then
                        sMsgText = sMsgText & "another application."
                    Else
                        sMsgText = sMsgText & oDT.Rows.Count.ToString & " other applications"
                    End If

                    'Need to identify this members SSN and the name
                    sMsgText = sMsgText & ControlChars.NewLine & ControlChars.NewLine

                    sMsgText = sMsgText & FormatCurrentMemberInformation()

                    For Each oRow In oDT.Rows
                        cntr += 1

                        sMsgText &= ControlChars.NewLine & ControlChars.NewLine

                        If nTotalMatches > 1 Then
                            sMsgText = sMsgText & "Application " & cntr.ToString & " information:" & ControlChars.NewLine
                        Else
                            sMsgText = sMsgText & "Application information:" & ControlChars.NewLine
                        End If

                        ' For this agency's matches, the block also lists the matching member's
                        ' name, formatted SSN and DOB beneath the HOH details. MemberDOB must not
                        ' be DBNull, because CDate of DBNull raises InvalidCastException.
                        If CBool(oRow("ForThisAgency")) Then

                            sMsgText &= FormatHOHInformation(oRow)

                            'Need to identify this members SSN and the name
                            sMsgText &= ControlChars.NewLine
                            sMsgText &= "The household member name/SSN is listed as:"

                            sMsgText &= ControlChars.NewLine & "Name: " & oRow("MemberName")
                            sMsgText &= ControlChars.NewLine & "SSN: " & FormatSSN(CStr(oRow("MemberSSN")))
                            sMsgText &= ControlChars.NewLine & "DOB: " & CDate(oRow("MemberDOB")).ToShortDateString()
                        Else
                            sAppStatus = ""
                            If Not IsDBNull(oRow("AppStatus")) Then
                                sAppStatus = oRow("AppStatus").ToString
                            End If
                            sMsgText &= FormatAgencyInformation(CInt(oRow("AgencyKey")), CDate(oRow("dteApplication")), sAppStatus)
                        End If
                    Next

                    'So the rule is broken but we have a message
                    _oApplication.AssertRule(sRuleDescription, True, True, True, sMsgText, sMemberKey)
                Else
                    _oApplication.AssertRule(sRuleDescription, False, True, True, "", sMemberKey)
                End If
            Finally
                If Not oDT Is Nothing Then
                    oDT.Dispose()
                    oDT = Nothing
                End If
            End Try
        End Sub

        ''' <summary>
        ''' Only the blank value and the two listed SSN values reach an assert, which records the
        ''' rule as not broken; for any other SSN the method returns without asserting.
        ''' </summary>
        Private Sub CheckMemberAgainstThisAppsHOH(ByVal SSN As String, ByVal MemberKey As String)
            Dim sMsgText As String = "The SSN for member " & _oCurrentMember.FullName & " was already used for the *** Head of Household *** for THIS application."

            'Return if the social security number is blank
            If SSN = "" Or SSN = "000000000" Or SSN = "999999999" Then
                _oApplication.AssertRule(RULE_MEMBERSSNMATCHESHOHSSNONTHISAPP, False, True, True, "", MemberKey)
                Exit Sub
            End If
        End Sub

        ''' <summary>
        ''' Compares every pair of members on this application by SSN and skips blank SSNs and the
        ''' two placeholder SSNs. All duplicate groups are reported in a single rule with an empty member key.
        ''' Example: if A, B and C share an SSN, A's pass lists B and C and marks all three, so
        ''' neither B nor C is reported again as a new group.
        ''' </summary>
        Public Sub CheckMemberAgainstThisAppsMembers()
            Dim MemberRuleDescription As String = RULE_MEMBERSSNMATCHESANOTHERMEMBERONTHISAPP
            Dim cntr As Integer
            Dim nLastRuleIndex As Integer
            Dim sMemberKey As String
            Dim aHashTable As Hashtable = New Hashtable
            Dim oCurrentMember As Member
            Dim oMember As Member
            Dim sMsgText As String = ""
            Dim sError As String = ""

            cntr = 0
            nLastRuleIndex = _oApplication.BrokenRules.Rows.Count - 1
            Try
                For Each oCurrentMember In _oApplication.Members
                    'Skip this member if already processed
                    If aHashTable.Item(oCurrentMember.UniqueKey) Is Nothing Then

                        'Go thur all and see if any match with false true
                        For Each oMember In _oApplication.Members
                            'Skip the same object
                            If oCurrentMember Is oMember Then
                                'Skip processed members
                            ElseIf aHashTable.Item(oMember.UniqueKey) IsNot Nothing Then
                                'Skip if the SSNs differ
                            ElseIf oCurrentMember.SSN <> oMember.SSN Then
                                'Skip placeholder SSNs
                            ElseIf oCurrentMember.SSN = "" Or oCurrentMember.SSN = "000000000" Or oCurrentMember.SSN = "999999999" Then

                            Else
                                ' Every member that matches in this pass is appended as a new line
                                ' to sError, which becomes the body of one group in the message.
                                sError &= ControlChars.NewLine & oMember.FullName

                                'Store key
                                If aHashTable(oCurrentMember.UniqueKey) Is Nothing Then
                                    ' The current member is stored only once per pass because it
                                    ' can match several others. Each matched member is new to the
                                    ' table, since the checks above skip stored keys, so Add never
                                    ' meets a duplicate key.
                                    aHashTable.Add(oCurrentMember.UniqueKey, oCurrentMember)
                                End If

                                'Store key
                                aHashTable.Add(oMember.UniqueKey, oMember)
                            End If
                        Next

                        ' Groups after the first are separated by a blank line and a dashed line,
                        ' and sError is then reset so the next group starts empty.
                        If sError.Length <> 0 Then

                            'So the rule is broken but we have a message
                            If sMsgText.Length <> 0 Then
                                sMsgText = sMsgText & ControlChars.NewLine & _
                                    ControlChars.NewLine & "--------------------------" & ControlChars.NewLine
                            End If

                            sMsgText = sMsgText & _
                                "The SSN for " & oCurrentMember.FullName & ", " & FormatSSN(oCurrentMember.SSN) & ", was already used for the following member(s) on THIS application: " & ControlChars.NewLine
                            sMsgText &= sError

                            sError = ""
                        End If
                    End If
                Next

                ' One result covers the whole application under an empty key: raised when any
                ' group was found, otherwise asserted as not broken with an empty message.
                _oApplication.AssertRule(RULE_MEMBERSSNMATCHESANOTHERMEMBERONTHISAPP, sMsgText.Length <> 0, True, True, sMsgText, "")

            Finally
                aHashTable = Nothing
                oCurrentMember = Nothing
                oMember = Nothing

            End Try
        End Sub

        ''' <summary>
        ''' Marks the current member when their SSN, or their first name, last name and DOB
        ''' together, appear on the ineligible client list. Only the first matching row supplies the
        ''' message and the Ineligible flag, whose string value "True" or "False" selects the fourth
        ''' AssertRule argument. Any other flag value, or no match at all, leaves the rule
        ''' unasserted.
        ''' </summary>
        Public Sub CheckMemberAgainstIneligibleClients()
            Try
                ' The list is fetched once and cached in IneligibleClients; unlike the other
                ' service calls, it is not decompressed. An IsNotOnlineException on that first
                ' fetch returns without checking.
                If IneligibleClients Is Nothing Then
                    IneligibleClients = RIAAWServiceProxy.GetIneligibleClients()
                End If
            Catch isNotOnlineEx As IsNotOnlineException
                'User is offline so just skip it
                Exit Sub
            End Try

            ' A deleted member row is skipped, as reading its current values would throw.
            If IneligibleClients Is Nothing OrElse _oCurrentMember Is Nothing OrElse _oCurrentMember.MyRow.RowState = DataRowState.Deleted Then Exit Sub
            ' Deleted list rows are ignored. The SSN test and the three-field test are
            ' alternatives: a row with a matching SSN but a different name counts, and so does a
            ' row with the same name and DOB but another SSN.
            Dim IneligibleClientInfo As List(Of DataRow) = New List(Of DataRow)(From row In IneligibleClients Where row.RowState <> DataRowState.Deleted AndAlso (row("SSN") = _oCurrentMember.SSN OrElse (row("FirstName") = _oCurrentMember.FirstName AndAlso row("LastName") = _oCurrentMember.LastName AndAlso row("DOB") = _oCurrentMember.BirthDate)) Select row)
            Dim reasonString As String = ""
            If Not IneligibleClientInfo Is Nothing AndAlso IneligibleClientInfo.Count > 0 Then
                ' The message reads: The member: A B was placed on the ineligible clients list by
                ' C because "D", with the names, agency and reason all taken from the first
                ' matching row.
                reasonString = String.Format("The member: {0} {1} was placed on the ineligible clients list by {2} because ""{3}""", IneligibleClientInfo.FirstOrDefault()("FirstName").ToString(), IneligibleClientInfo.FirstOrDefault()("LastName").ToString(), IneligibleClientInfo.FirstOrDefault()("AgencyName").ToString(), IneligibleClientInfo.FirstOrDefault()("Reason").ToString())

                If IneligibleClientInfo.FirstOrDefault()("Ineligible").ToString() = "True" Then
                    ' The rule is broken only while EAPStatus is not the denied status. The two
                    ' branches differ only in the fourth argument.
                    _oApplication.AssertRule(RULE_MEMBERISONINELIGIBLECLIENTSLIST, IneligibleClientInfo.Count > 0 AndAlso _oApplication.EAPStatus <> _oApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusDenied), True, False, reasonString, CStr(_oCurrentMember.MyRow("UniqueKey")))
                ElseIf IneligibleClientInfo.FirstOrDefault()("Ineligible").ToString() = "False" Then
                    _oApplication.AssertRule(RULE_MEMBERISONINELIGIBLECLIENTSLIST, IneligibleClientInfo.Count > 0 AndAlso _oApplication.EAPStatus <> _oApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusDenied), True, True, reasonString, CStr(_oCurrentMember.MyRow("UniqueKey")))
                End If
            End If
        End Sub

        ''' <summary>
        ''' Looks up other applications with the same house number, street and city, and reports
        ''' them against the HOH key. It does not check IsOnline itself; an IsNotOnlineException
        ''' from the lookup returns without changing the earlier result.
        ''' </summary>
        Public Sub AddressChanged()
            If Not _oApplication.OkToValidate Then Exit Sub

            Dim oDT As DataTable = Nothing
            Dim oRow As DataRow
            Dim sMsgText As String = ""
            Dim sRuleDescription As String
            Dim cntr As Integer = 0
            Dim aRow(0) As Object
            Dim nTotalMatches As Integer = 0
            Dim sHouseNmbr As String = ""
            Dim sAddress1 As String = ""
            Dim sCity As String = ""
            Dim sAppStatus As String

            ' The three parts are multiplied below, so any blank part, for example a missing house
            ' number, gives 0 and returns before the lookup.
            sHouseNmbr = _oApplication.HouseNumber
            sAddress1 = _oApplication.Address1
            sCity = _oApplication.City

            'Exit if data is blank
            If sHouseNmbr.Length * sAddress1.Length * sCity.Length = 0 Then Exit Sub

            Try
                oDT = DeCompressDataTable(RIAAWServiceProxy.GetHOHByAddress(sHouseNmbr, sAddress1, sCity, False, _nApplicationKey, _oApplication.ProgramYear))
            Catch isNotOnlineEx As IsNotOnlineException
                'User is offline so just skip it
                Exit Sub
            End Try

            Try

                ' This rule text is a literal rather than one of the constants above, and it must
                ' match exactly wherever this rule is asserted.
                sRuleDescription = "There is at least 1 application with the same address."

                If Not oDT Is Nothing AndAlso oDT.Rows.Count <> 0 Then

                    If oDT.Rows.Count = 1 Then
                        sMsgText &= "There is another application with this address."
                    Else
                        sMsgText &= "There are " & oDT.Rows.Count.ToString & " other applications with this address."
                    End If

                    nTotalMatches = oDT.Rows.Count

                    For Each oRow In oDT.Rows
                        cntr += 1

                        sMsgText &= ControlChars.NewLine
                        sMsgText &= ControlChars.NewLine

                        If nTotalMatches > 1 Then
                            sMsgText &= "Application " & cntr.ToString & " information:" & ControlChars.NewLine
                        Else
                            sMsgText &= "Application information:" & ControlChars.NewLine
                        End If

                        If CBool(oRow("ForThisAgency")) Then
                            sMsgText &= FormatHOHInformation(oRow)
                        Else
                            sAppStatus = ""
                            If Not IsDBNull(oRow("AppStatus")) Then
                                sAppStatus = oRow("AppStatus").ToString
                            End If
                            sMsgText &= FormatAgencyInformation(CInt(oRow("AgencyKey")), CDate(oRow("dteApplication")), sAppStatus)
                        End If
                    Next

                    'So the rule is broken but we have a message
                    _oApplication.AssertRule(sRuleDescription, True, True, True, sMsgText, _sHOHUniqueKey)
                Else
                    _oApplication.AssertRule(sRuleDescription, False, True, True, "", _sHOHUniqueKey)
                End If

            Finally
                oRow = Nothing
                If Not oDT Is Nothing Then
                    oDT.Dispose()
                    oDT = Nothing
                End If
            End Try
        End Sub

        ''' <summary>
        ''' Raises a rule when the application's County is not among the counties the agency serves.
        ''' The county key and name in the message come from the application's ZIP code through
        ''' ZipInfo, while the test itself uses the stored County value. When the two disagree, the
        ''' message can name a different county than the one tested.
        ''' </summary>
        Public Sub CountyChanged()
            If Not _oApplication.OkToValidate Then Exit Sub

            Dim aRow(0) As Object
            Dim aZipData As ZipCodes.ZipData
            Dim nCountyKey As Integer
            Dim sCountyName As String

            aZipData = _oZipCodes.ZipInfo(_oApplication.ZipCode)

            nCountyKey = aZipData.CountyKey
            sCountyName = aZipData.CountyName

            aRow(0) = _oApplication.County

            ' One specific UserLicense value switches to community wording and its own rule text;
            ' the test is the same in both branches.
            If oUser.UserLicense.Equals("RBSioux") Then
                _oApplication.AssertRule(RULE_COMMUNITYISOUTSIDEOFAGENCY, _oDTAgencyCounties.Rows.Find(aRow) Is Nothing, True, False, "Community:" & ControlChars.NewLine & nCountyKey.ToString & " - " & sCountyName, "")
            Else
                _oApplication.AssertRule(RULE_COUNTYISOUTSIDEOFAGENCY, _oDTAgencyCounties.Rows.Find(aRow) Is Nothing, True, False, "County:" & ControlChars.NewLine & nCountyKey.ToString & " - " & sCountyName, "")
            End If

        End Sub

        ''' <summary>
        ''' ValidateAll does not call this, so these two results change only when the method is
        ''' called directly. DateDiff counts calendar days from the application date to today: 15
        ''' days ago gives 15 and breaks the first rule, 14 days ago passes, and a future date gives
        ''' a negative count and breaks only the second rule.
        ''' </summary>
        Public Sub ApplicationDateChanged()
            If Not _oApplication.OkToValidate Then Exit Sub

            Dim dAppdate As Date

            dAppdate = _oApplication.ApplicationDate

            _oApplication.AssertRule(RULE_APPLICATIONDATEISTOOOLD, DateDiff(DateInterval.Day, dAppdate, Date.Today) > 14, True, True, "", "")
            _oApplication.AssertRule(RULE_APPLICATIONDATEISAFTERTODAY, dAppdate > Date.Today, True, True, "", "")

        End Sub

        ''' <summary>
        ''' Checks that statuses agree. An approved Summer Cool or Summer Fill status requires EAP
        ''' to be approved. Claims with a state-wide funding source require EAP approval unless each
        ''' program's total nets to zero. Claims with a local funding source require EAP or local
        ''' funding approval. Each status is compared with the key that Codes maps from its internal
        ''' ID.
        ''' </summary>
        Public Sub StatusChanged()
            If Not _oApplication.OkToValidate Then Exit Sub

            Dim bEAPapproved As Boolean
            Dim bSummerCoolApproved As Boolean
            Dim bSummerFillApproved As Boolean
            Dim bLocalFundApproved As Boolean

            bEAPapproved = _oApplication.EAPStatus = _oApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusApproved)
            bSummerCoolApproved = _oApplication.SummerCoolStatus = _oApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.SummerCoolAppStatusApproved)
            bSummerFillApproved = _oApplication.SummerFillStatus = _oApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.SummerFillAppStatusApproved)
            bLocalFundApproved = _oApplication.LocalFundingProgram = _oApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.LocalFundingApproved)

            _oApplication.AssertRule(RULE_EAPAPPROVEDSTATUSREQUIREDCOOL, bSummerCoolApproved And Not bEAPapproved, True, False, "Set the Summer Cool Status to something other than 'APPROVED' or set the EAP Status to 'APPROVED' to resolve this error.", "")
            _oApplication.AssertRule(RULE_EAPAPPROVEDSTATUSREQUIREDFILL, bSummerFillApproved And Not bEAPapproved, True, False, "Set the Summer Fill Status to something other than 'APPROVED' or set the EAP Status to 'APPROVED' to resolve this error.", "")

            Dim sum As Decimal
            Dim bAnyNonZero As Boolean = False

            ' The state-wide rule is asserted once per claim, and the last assertion stands. With
            ' no claims it is not asserted at all, so an earlier result for it remains.
            For Each aClaim As Claim In _oApplication.Claims

                ' Sums the amounts of every claim sharing this claim's EAPFPKey, and bAnyNonZero
                ' latches once any program's total is nonzero. Claims of +100 and -100 in one
                ' program sum to 0, but a claim of 50 in another sets the flag. From then on the
                ' rule breaks whenever EAP is not approved and a state fund program is on the
                ' claims.
                sum = CDec(_oApplication.Claims.Cast(Of Claim).Where(Function(c) c.EAPFPKey = aClaim.EAPFPKey).Select(Function(c) c.ClaimAmount).Sum())
                If sum <> 0 Then bAnyNonZero = True

                _oApplication.AssertRule(RULE_STATEWIDEFUNDONCLAIMSWITHOUTEAPAPPROVEDSTATUS, bEAPapproved = False And _oApplication.Claims.HasStateFundProgramOnClaims = True And bAnyNonZero, True, False, "This application has claims with a State-wide funding source assigned to them. The net total of these claim amounts must be zero in order to set the EAP application status to denied.", "")
            Next

            ' Asserted once, outside the loop, so it is evaluated even when there are no claims.
            _oApplication.AssertRule(RULE_LOCALFUNDONCLAIMSWITHOUTEAPORLOCALAPPROVEDSTATUS, bEAPapproved = False And bLocalFundApproved = False And _oApplication.Claims.HasLocalFundProgramOnClaims = True, True, False, "This application has claims with a agency level funding source assigned to them. The EAP application status or the Local Funding application status must be approved for these claims to be valid.", "")

        End Sub

        ''' <summary>
        ''' Requires a dwelling type and an ownership type when the application has an EAP
        ''' application. For one specific UserLicense value, only four dwelling-type codes looked up
        ''' by internal ID are valid; for other licenses any positive key is valid. Without an EAP
        ''' application neither rule is asserted, so earlier results for them stay.
        ''' </summary>
        Public Sub ValidateDwellingType()
            If Not _oApplication.OkToValidate Then Exit Sub
            Dim bHasProgram As Boolean
            Dim bHasEAP As Boolean
            If oUser.UserLicense.Equals("Indiana") Then
                bHasProgram = (_oApplication.DwellingType = _oApplication.Codes.KeyByInternalID(76) OrElse _oApplication.DwellingType = _oApplication.Codes.KeyByInternalID(78) OrElse _oApplication.DwellingType = _oApplication.Codes.KeyByInternalID(77) OrElse _oApplication.DwellingType = _oApplication.Codes.KeyByInternalID(400))
            Else
                bHasProgram = (_oApplication.DwellingType > 0)
            End If

            bHasEAP = _oApplication.HasEAPApp

            If bHasEAP Then
                _oApplication.AssertRule(RULE_DWELLINGTYPEINVALID, Not bHasProgram, True, False, "An invalid dwelling type was selected. Please select a dwelling type.", "")
                _oApplication.AssertRule(RULE_OWNERSHIPREQUIRED, _oApplication.OwnershipType = 0, True, False, "Ownship must be set for all approved EAP applications.", "")
            End If

        End Sub

        ''' <summary>
        ''' Same pattern as ValidateDwellingType for the heat fuel type, with eight valid codes for
        ''' that license. Here the rule is asserted on every call past the OkToValidate guard and
        ''' breaks only when the application has an EAP application and the fuel type is not valid.
        ''' </summary>
        Public Sub ValidatePrimaryHeatSource()
            If Not _oApplication.OkToValidate Then Exit Sub
            Dim bHasProgram As Boolean
            Dim bHasEAP As Boolean

            If oUser.UserLicense.Equals("Indiana") Then
                bHasProgram = (_oApplication.HeatFuelType = _oApplication.Codes.KeyByInternalID(16) OrElse _oApplication.HeatFuelType = _oApplication.Codes.KeyByInternalID(17) OrElse _oApplication.HeatFuelType = _oApplication.Codes.KeyByInternalID(12) OrElse _oApplication.HeatFuelType = _oApplication.Codes.KeyByInternalID(13) _
                    OrElse _oApplication.HeatFuelType = _oApplication.Codes.KeyByInternalID(2) OrElse _oApplication.HeatFuelType = _oApplication.Codes.KeyByInternalID(14) OrElse _oApplication.HeatFuelType = _oApplication.Codes.KeyByInternalID(15) OrElse _oApplication.HeatFuelType = _oApplication.Codes.KeyByInternalID(10200))
            Else
                bHasProgram = (_oApplication.HeatFuelType > 0)
            End If

            bHasEAP = _oApplication.HasEAPApp

            _oApplication.AssertRule(RULE_PRIMARYHEATINVALID, Not bHasProgram And bHasEAP, True, False, "An invalid primary heating source was selected. Please select a primary heating source.", "")

        End Sub

        Public Sub ValidateInoperableHeatSource()
            Dim bHasHeating As Boolean
            Dim bHasElectric As Boolean
            ' Both totals are summed over all claims by claim type code. An empty claims
            ' collection gives 0 for both, and then bHasHeating is False.
            Dim totalHeat As Decimal = CDec(_oApplication.Claims.Cast(Of Claim).Where(Function(clm) clm.ClaimTypeCK = _oApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeHeatingFuel)).Select(Function(clm) clm.ClaimAmount).Sum())
            Dim totalElectric As Decimal = CDec(_oApplication.Claims.Cast(Of Claim).Where(Function(clm) clm.ClaimTypeCK = _oApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeElectric)).Select(Function(clm) clm.ClaimAmount).Sum())

            ' With heat fuel set to electric, only electric claims are counted,
            ' and only their total above ProgramElectricAdder matters. With an adder of 100, an
            ' electric total of 80 does not break the rule and 120 does. For any other fuel, any
            ' positive heating-claim total counts.
            bHasHeating = IIf(_oApplication.HeatFuelType <> _oApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeElectric) AndAlso totalHeat > 0, True, False)
            bHasElectric = IIf(_oApplication.HeatFuelType = _oApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeElectric) AndAlso Convert.ToDouble(totalElectric) > oUser.ProgramElectricAdder, True, False)
            _oApplication.AssertRule(RULE_HEAT_SOURCE_INOPERABLE_WITH_NON_ZERO_CLAIMS, Not _oApplication.IsHeatSourceOperable AndAlso (bHasHeating OrElse bHasElectric),
                                            True, False,
                                            RULE_HEAT_SOURCE_INOPERABLE_WITH_NON_ZERO_CLAIMS, "")
        End Sub

        Public Sub ValidateIncomeLevelEAPStatus()

        End Sub

        ''' <summary>
        ''' Compares the crisis benefit with the maximum benefit of the crisis funding program for
        ''' the program year, then checks crisis claims on subsidized households.
        ''' </summary>
        Public Sub ValidateCrisisAmount()
            If Not _oApplication.OkToValidate Then Exit Sub
            Dim bMaxAmtExceed As Boolean
            Dim oFundSrc As New FundingSource
            Dim nMaxBenefit As Double
            Dim aDV As New DataView
            Dim aDT As DataTable
            Dim dClaimDate As DateTime
            Dim bSubsidized As Boolean

            ' Program years 2013 and 2014 use the Crisis program's maximum alone; every other year
            ' adds the EmergencyCrisis maximum. With maxima of 500 and 300, a benefit up to 800
            ' passes and 800.01 breaks the rule.
            Select Case _oApplication.ProgramYear
                Case 2013, 2014
                    nMaxBenefit = _
                    oFundSrc.FundProgramMaxBenefit(oFundSrc.KeyByInternalID(FundingSource.CommonInternalIDs.Crisis), _oApplication.ProgramYear)

                Case Else
                    'assumes 2012 FY / program year is user based selection on info page and is
                    '   totla of current Crisis FP and Special Crisis  FP for determing the max 
                    '   benefit crisis amount allowed
                    nMaxBenefit = _
                        oFundSrc.FundProgramMaxBenefit(oFundSrc.KeyByInternalID(FundingSource.CommonInternalIDs.Crisis), _oApplication.ProgramYear) + _
                        oFundSrc.FundProgramMaxBenefit(oFundSrc.KeyByInternalID(FundingSource.CommonInternalIDs.EmergencyCrisis), _oApplication.ProgramYear)
            End Select

            bMaxAmtExceed = Convert.ToDouble(_oApplication.BenefitCrisis) > nMaxBenefit

            _oApplication.AssertRule(RULE_CRISISAMOUNTISOVERCRISISLIMIT, bMaxAmtExceed, True, False, _
                "The Crisis amount entered on the Matrix page is greater than the Crisis funding program " & _
                "maximum benefit amount that was entered on the funding sources maintenance screen.  The " & _
                "current maximum amount allowed is $" & nMaxBenefit.ToString() & ".", "")

            ' ToTable copies the filtered rows into a new table, so the loop below reads a copy of
            ' the claims whose EAPFPKey column equals '2'.
            aDV.Table = _oApplication.Claims.objectdata
            aDV.RowFilter = "EAPFPKey = '2' "
            aDT = aDV.ToTable

            For Each row As DataRow In aDT.Rows
                dClaimDate = row("dteClaim")

                ' A claim breaks the rule when the application is subsidized, the claim date is on
                ' or after the fixed cutoff in the comparison, and the program year is not 2014.
                ' The rule is asserted once per filtered claim, so the last claim decides the
                ' result; with no such claims it is not asserted.
                bSubsidized = ((_oApplication.Subsidized) And (dClaimDate >= "04/01/2014")) And (Not (_oApplication.ProgramYear = 2014))

                _oApplication.AssertRule(RULE_CRISIS_CLAIM_ON_SUBSIDIZED_HOUSEHOLD, bSubsidized, True, False, RULE_CRISIS_CLAIM_ON_SUBSIDIZED_HOUSEHOLD, "")
            Next
        End Sub

        ''' <summary>
        ''' A program year of 0 counts as not set, and any other value passes.
        ''' </summary>
        Public Sub ValidateProgramYear()
            If Not _oApplication.OkToValidate Then Exit Sub

            Dim bProgramYearNotSet As Boolean
            bProgramYearNotSet = (_oApplication.ProgramYear = 0)

            _oApplication.AssertRule(RULE_PROGRAMYEARNOTSET, bProgramYearNotSet, True, False, "", "")
        End Sub

        ''' <summary>
        ''' Applies only for one specific UserLicense value and a subsidized application, where each
        ''' claim dated on or after the fixed cutoff outside program year 2014 breaks the rule. The
        ''' fourth argument is True for supervisors, super users and users with
        ''' ApplicationsClaimsMaxBenefitOverride. This calls the unqualified AssertRule rather than
        ''' the application's, and asserts nothing for an unsubsidized application or one with no
        ''' claims.
        ''' </summary>
        Public Sub ValidateSubsidized()
            If Not _oApplication.OkToValidate Then Exit Sub

            If oUser.UserLicense.Equals("Indiana") Then

                For Each aClaim As Claim In _oApplication.Claims
                    If _oApplication.Subsidized Then
                        AssertRule(RULE_SUBSIDIZEDINVALID, (Not (_oApplication.ProgramYear = 2014)) And aClaim.dteClaim >= "04/01/2014", True, oUser.IsSupervisor() Or oUser.IsSuperUser Or oUser.CanDoThis(RIAAFunctions.ApplicationsClaimsMaxBenefitOverride), "This application is marked as subsidized AND a CRISIS benefit is present.", "")
                    End If
                Next
            End If
        End Sub

        ''' <summary>
        ''' For one specific UserLicense value, raises a rule when rent includes electricity, the
        ''' program year is 2011 or later, and a claim has type 45. Passing a claim tests only that
        ''' claim; otherwise all claims are scanned. ValidateHeatIncl follows the same pattern with
        ''' the heat flag and claim type 46.
        ''' </summary>
        Public Sub ValidateElecIncl(Optional ByRef oClaim As Claim = Nothing)
            If Not _oApplication.OkToValidate Then Exit Sub

            If oUser.UserLicense.Equals("Indiana") Then

                Dim bElecClm As Boolean

                bElecClm = False

                If oClaim Is Nothing Then
                    For Each aClaim As Claim In _oApplication.Claims
                        If aClaim.ClaimTypeCK = 45 Then
                            bElecClm = True
                        End If
                    Next
                Else
                    If oClaim.ClaimTypeCK = 45 Then
                        bElecClm = True
                    End If
                End If

                _oApplication.AssertRule(RULE_ELEC_CLAIM_ELEC_INCL, (_oApplication.ProgramYear >= 2011 AndAlso _oApplication.ElectricIncludedInRent = True AndAlso bElecClm = True), True, True, "The dwelling on this application is marked as electric included in rent AND an ELECTRIC claim is added.", "")

            End If
        End Sub

        Public Sub ValidateHeatIncl(Optional ByRef oClaim As Claim = Nothing)
            If Not _oApplication.OkToValidate Then Exit Sub

            If oUser.UserLicense.Equals("Indiana") Then

                Dim bHeatClm As Boolean

                bHeatClm = False

                If oClaim Is Nothing Then
                    For Each aClaim As Claim In _oApplication.Claims
                        If aClaim.ClaimTypeCK = 46 Then
                            bHeatClm = True
                        End If
                    Next
                Else
                    If oClaim.ClaimTypeCK = 46 Then
                        bHeatClm = True
                    End If
                End If

                _oApplication.AssertRule(RULE_HEAT_CLAIM_HEAT_INCL, (_oApplication.ProgramYear >= 2011 AndAlso _oApplication.HeatIncludedInRent = True AndAlso bHeatClm = True), True, True, "The dwelling on this application is marked as heat included in rent AND a HEATING claim is added.", "")

            End If
        End Sub

        ''' <summary>
        ''' For one specific UserLicense value, a total household income of 0 or less breaks the
        ''' rule. There is no OkToValidate guard, and other licenses assert nothing.
        ''' </summary>
        Public Sub ValidateZeroIncome()
            If oUser.UserLicense.Equals("Indiana") Then

                _oApplication.AssertRule(RULE_ZERO_INCOME, _oApplication.AnnualIncome <= 0, True, True, "The total household income for this application is zero dollars.", "")

            End If
        End Sub

        ''' <summary>
        ''' Runs AdultMemberIncomeChanged for each member in turn and leaves _oCurrentMember on the
        ''' last member visited.
        ''' </summary>
        Public Sub ValidateMembersIncome()
            For Each aMember As Member In _oApplication.Members
                _oCurrentMember = aMember
                AdultMemberIncomeChanged()
            Next
        End Sub

        ''' <summary>
        ''' Covers two vendor-program rules. When a vendor program key is set, a build year under
        ''' 1700 or an empty electric account number breaks the first rule, so a build year of 0
        ''' counts as missing. The second rule is raised when no vendor program key is set but
        ''' HasVendorSponsoredProgram is True.
        ''' </summary>
        Public Sub ValidateCFLChk()
            If Not _oApplication.OkToValidate Then Exit Sub
            _oApplication.AssertRule(RULE_CFL_REQUIRED_PARAMETERS, _oApplication.VendorSponsoredProgramKey > 0 AndAlso (_oApplication.YearDwellingBuilt < 1700 OrElse _oApplication.ElectricAccountNumber = ""), False, False, RULE_CFL_REQUIRED_PARAMETERS, "")
            _oApplication.AssertRule(RULE_CFL_IS_AVAILABLE, _oApplication.VendorSponsoredProgramKey = 0 AndAlso _oApplication.HasVendorSponsoredProgram, False, True, RULE_CFL_IS_AVAILABLE, "")
        End Sub

        ''' <summary>
        ''' Compares, per member, the sum of that member's income-calculator lines with the member's
        ''' AnnualIncome. Members with no lines, or lines summing to 0 or less, pass. Lines of 1200
        ''' and 800 against an annual income of 2400 sum to 2000 and break the rule, and the message
        ''' shows both amounts rounded to two decimals.
        ''' </summary>
        Public Sub ValidateMemberIncomeAndIncomeCalculatorIncome()
            If Not _oApplication.OkToValidate Then Exit Sub
            For Each oMember As Member In _oApplication.Members
                ' The query is deferred and runs when Sum is called; lines are matched to the
                ' member by AppMemberKey.
                Dim oCalculatedIncomes As IEnumerable(Of Decimal) = (From calculatedRow As DataRowView In _oApplication.IncomeDetails.IncomeDtlList Where calculatedRow("AppMemberKey") = oMember.AppMemberKey Select CDec(calculatedRow("IncomeLineTotal")))

                Dim decCalculatedSum As Decimal = oCalculatedIncomes.Sum()

                Dim bIncomeCalcDiffersFromAnnualIncome As Boolean = decCalculatedSum > 0 AndAlso decCalculatedSum <> oMember.AnnualIncome

                _oApplication.AssertRule(RULE_MEMBER_INCOME_CALCULATOR_NOT_EQUAL, bIncomeCalcDiffersFromAnnualIncome, True, True, String.Format("The total income for {0} calculated by the income calculator is {1} while the total assigned to the member is {2}", oMember.FullName, Decimal.Round(decCalculatedSum, 2), Decimal.Round(oMember.AnnualIncome, 2)), oMember.UniqueKey.ToString())
            Next
        End Sub

        ''' <summary>
        ''' Flags a member whose income is higher than the HOH's, keyed by AppMemberKey rather than
        ''' UniqueKey. It does nothing without a current member and reads the rows through that
        ''' member's ObjectData. The first non-deleted row marked IsHOH supplies the HOH income,
        ''' every non-deleted row is then cleared, and only the first non-HOH row with a higher
        ''' income is raised. With a HOH at 20000 and members at 15000 and 30000, only the 30000
        ''' member is flagged. If no row is marked IsHOH, the HOH income stays 0 and the first
        ''' member with positive income is flagged.
        ''' </summary>
        Public Sub ValidateHOHIncome()
            If Not _oCurrentMember Is Nothing Then
                Dim nAppMemberKey As Integer
                Dim nHOHIncome As Decimal
                For Each row As DataRow In _oCurrentMember.ObjectData.Rows
                    If Not row.RowState = DataRowState.Deleted AndAlso Not IsDBNull(row("IsHOH")) AndAlso CBool(row("IsHOH")) = True Then
                        nAppMemberKey = CInt(row("AppMemberKey"))
                        nHOHIncome = CDec(row("Income"))
                        Exit For
                    End If
                Next

                ' Clearing every row first means a member flagged by an earlier call is unflagged
                ' once the incomes change.
                For Each row As DataRow In _oCurrentMember.ObjectData.Rows
                    If Not row.RowState = DataRowState.Deleted Then
                        _oApplication.AssertRule(RULE_HOHMUSTHAVEHIGHESTINCOME, False, False, True, RULE_HOHMUSTHAVEHIGHESTINCOME, CInt(row("AppMemberKey")).ToString())
                    End If
                Next

                For Each row As DataRow In _oCurrentMember.ObjectData.Rows
                    If Not row.RowState = DataRowState.Deleted AndAlso nHOHIncome < row("Income") AndAlso (IsDBNull(row("IsHOH")) OrElse Not row("IsHOH")) Then
                        nAppMemberKey = CInt(row("AppMemberKey"))
                        _oApplication.AssertRule(RULE_HOHMUSTHAVEHIGHESTINCOME, True, False, True, RULE_HOHMUSTHAVEHIGHESTINCOME, nAppMemberKey.ToString())
                        Exit For
                    End If
                Next
            End If
        End Sub

        ''' <summary>
        ''' Reads the first row of the application's ObjectData, which must exist. For program years
        ''' after 2013, a null BudgetBilling breaks the rule. The fourth argument is True only for
        ''' super users, supervisors and the role named in the call.
        ''' </summary>
        Public Sub ValidateBudgetBilling()
            If Not _oApplication.OkToValidate Then Exit Sub
            _oApplication.AssertRule(RULE_BUDGET_BILLING_CHECKED, _oApplication.ObjectData.Rows(0)("BudgetBilling") Is DBNull.Value AndAlso _oApplication.ProgramYear > 2013, False, IIf(oUser.IsSuperUser OrElse oUser.IsSupervisor OrElse oUser.IsInRole("REOC"), True, False), RULE_BUDGET_BILLING_CHECKED, "")
        End Sub

        ''' <summary>
        ''' A null or whitespace-only AppliedAt breaks the rule, and OrElse stops before ToString
        ''' when the value is DBNull. The branches differ only in the fourth argument: False when
        ''' the user's ActAsAgencyKey is 0, True otherwise.
        ''' </summary>
        Public Sub ValidateAppliedLocation()
            If Not _oApplication.OkToValidate Then Exit Sub
            If oUser.ActAsAgencyKey = 0 Then
                _oApplication.AssertRule(RULE_APPLIED_AT_NOT_NULL, _oApplication.ObjectData.Rows(0)("AppliedAt") Is DBNull.Value OrElse _oApplication.ObjectData.Rows(0)("AppliedAt").ToString().Trim() = "", False, False, RULE_APPLIED_AT_NOT_NULL, "")
            Else
                _oApplication.AssertRule(RULE_APPLIED_AT_NOT_NULL, _oApplication.ObjectData.Rows(0)("AppliedAt") Is DBNull.Value OrElse _oApplication.ObjectData.Rows(0)("AppliedAt").ToString().Trim() = "", False, True, RULE_APPLIED_AT_NOT_NULL, "")
            End If
        End Sub

        ''' <summary>
        ''' Breaks the rule when SMS opt-in is set without a carrier key, or email opt-in is set
        ''' without an address. Equals(True) is False for a DBNull flag, so a null opt-in counts as
        ''' not opted in. Like ValidateSubsidized, it calls the unqualified AssertRule and has no
        ''' OkToValidate guard.
        ''' </summary>
        Public Sub ValidateNotifications()
            Dim bHasNotifError As Boolean = False
            If _oApplication.ObjectData.Rows(0)("OptInSMS").Equals(True) AndAlso String.IsNullOrEmpty(_oApplication.ObjectData.Rows(0)("SMSCarrierKey").ToString().Trim()) Then
                bHasNotifError = True
            End If
            If _oApplication.ObjectData.Rows(0)("OptInEmail").Equals(True) AndAlso String.IsNullOrEmpty(_oApplication.ObjectData.Rows(0)("NotificationEmailAddress").ToString().Trim()) Then
                bHasNotifError = True
            End If
            AssertRule(RULE_OPT_IN_TEXT_AND_OR_EMAIL, bHasNotifError, False, False, RULE_OPT_IN_TEXT_AND_OR_EMAIL, "")
        End Sub

#Region " Private Methods "

        ''' <summary>
        ''' Describes _oCurrentMember as name, DOB string and formatted SSN, each on its own line
        ''' after a "Member Information:" heading. FormatMemberInformation builds the same block for
        ''' a member passed in.
        ''' </summary>
        Private Function FormatCurrentMemberInformation() As String
            Dim sMsgText As String = ""

            sMsgText = sMsgText & "Member Information: "

            'Need to identify this members SSN and the name
            sMsgText = sMsgText & ControlChars.NewLine & _oCurrentMember.FullName
            sMsgText = sMsgText & ControlChars.NewLine & "DOB: " & _oCurrentMember.BirthdateString
            sMsgText = sMsgText & ControlChars.NewLine & "SSN: " & FormatSSN(_oCurrentMember.SSN)

            Return sMsgText
        End Function

        Private Function FormatMemberInformation(ByVal oMember As Member) As String
            Dim sMsgText As String = ""

            sMsgText = sMsgText & "Member Information: "

            'Need to identify this members SSN and the name
            sMsgText = sMsgText & ControlChars.NewLine & oMember.FullName
            sMsgText = sMsgText & ControlChars.NewLine & "DOB: " & oMember.BirthdateString
            sMsgText = sMsgText & ControlChars.NewLine & "SSN: " & FormatSSN(oMember.SSN)

            Return sMsgText
        End Function

        ''' <summary>
        ''' Builds the HOH block for a match owned by this agency. HOHDOB and dteApplication go
        ''' through CDate, and the address columns are passed as Object into String parameters, so
        ''' DBNull in any of them raises InvalidCastException.
        ''' </summary>
        Private Function FormatHOHInformation(ByRef oRow As DataRow) As String
            Dim sMsgText As String = ""

            sMsgText &= "HOH Name: " & oRow("HOHName")
            sMsgText &= ControlChars.NewLine & "HOH SSN: " & FormatSSN(CStr(oRow("HOHSSN")))
            sMsgText &= ControlChars.NewLine & "DOB: " & CDate(oRow("HOHDOB")).ToShortDateString()
            sMsgText &= ControlChars.NewLine & "Application Date: " & CDate(oRow("dteApplication")).ToShortDateString()
            sMsgText &= ControlChars.NewLine & "Application Status: " & IIf(IsDBNull(oRow("AppStatus").ToString), String.Empty, oRow("AppStatus").ToString)
            sMsgText &= ControlChars.NewLine & "Address:"

            sMsgText &= ControlChars.NewLine & FormatAddress(oRow("HouseNmbr"), oRow("Address1"), oRow("Address2"), oRow("City"), oRow("State"), oRow("ZipCode"), oRow("Zip4"))

            Return sMsgText
        End Function

        ''' <summary>
        ''' AgencyKey must be in the loaded agency table. Otherwise Find returns Nothing, and
        ''' reading drAgency throws.
        ''' </summary>
        Private Function FormatAgencyInformation(ByVal AgencyKey As Integer, ByVal ApplicationDate As Date, ByVal AppStatus As String) As String
            Dim sMsgText As String = ""
            Dim aRow(0) As Object
            Dim drAgency As DataRow

            Try
                aRow(0) = AgencyKey
                drAgency = _oDTAgencies.Rows.Find(aRow)

                'Put together the information where the HOH was used
                sMsgText &= "This application was created by another agency." & ControlChars.NewLine & "Application Date: " & ApplicationDate.ToShortDateString()
                sMsgText &= ControlChars.NewLine & "For information please contact: "

                sMsgText &= ControlChars.NewLine & drAgency("EAPContact")
                sMsgText &= ControlChars.NewLine & drAgency("AgencyName")
                sMsgText &= ControlChars.NewLine & "Application Status: " & IIf(IsDBNull(AppStatus) Or AppStatus = "", String.Empty, AppStatus)

                sMsgText &= ControlChars.NewLine & FormatAddress(drAgency("HouseNmbr"), drAgency("Address1"), drAgency("Address2"), drAgency("City"), drAgency("State"), drAgency("ZipCode"), drAgency("Zip4"))
                sMsgText &= ControlChars.NewLine & FormatPhone(drAgency("PhoneArea"), drAgency("PhoneNmbr"), drAgency("PhoneExt"))

                Return sMsgText
            Finally
                drAgency = Nothing
            End Try
        End Function

        ''' <summary>
        ''' Joins address parts and skips blanks. House 5, street X, no second line, city Y, state
        ''' Z, ZIP 12345 and extension 6789 give "5 X", a newline, then "Y, Z  12345-6789", with two
        ''' spaces before the ZIP.
        ''' </summary>
        Private Function FormatAddress(Optional ByVal HouseNmbr As String = "", _
            Optional ByVal Address1 As String = "", Optional ByVal Address2 As String = "", _
            Optional ByVal City As String = "", Optional ByVal State As String = "", Optional ByVal ZipCode As String = "", _
            Optional ByVal Zip4 As String = "") As String

            Dim sReturn As String = ""

            'Add the street
            sReturn = HouseNmbr
            If Address1.Length <> 0 Then
                If sReturn.Length <> 0 Then sReturn &= " "
                sReturn &= Address1
            End If
            'Add the street
            If Address2.Length <> 0 Then
                ' The newline before Address2 is added only when Address1 is present, so a house
                ' number followed by Address2 with no Address1 runs together without a separator.
                If Address1.Length <> 0 Then sReturn &= ControlChars.NewLine
                sReturn &= Address2
            End If

            'Add the city address
            If City.Length + State.Length + ZipCode.Length + Zip4.Length <> 0 Then

                If sReturn.Length <> 0 Then sReturn &= ControlChars.NewLine
                sReturn &= City

                'Add the state
                If State.Length <> 0 Then
                    If City.Length <> 0 Then
                        sReturn &= ", "
                    End If
                    sReturn &= State
                End If

                'Add the zip
                If ZipCode.Length <> 0 Then
                    If City.Length + State.Length <> 0 Then
                        sReturn &= "  "
                    End If
                    sReturn &= ZipCode
                End If

                'Add the zip
                If Zip4.Length <> 0 Then
                    If ZipCode.Length <> 0 Then
                        sReturn &= "-"
                    End If
                    sReturn &= Zip4
                End If
            End If


            Return sReturn

        End Function

        ''' <summary>
        ''' Formats the area code in parentheses, then the number, splitting a 7-digit number as
        ''' 3-4, then a space, "ext. " and the extension. Area 555, number 1234567 and extension 12
        ''' give "(555)123-4567 ext. 12". Numbers of any other length are copied unchanged, and
        ''' "ext. " is left out when the text built so far already contains an x.
        ''' </summary>
        Private Function FormatPhone(Optional ByVal AreaCode As String = "", Optional ByVal PhoneNmbr As String = "", Optional ByVal Extension As String = "") As String
            Dim sReturn As String = ""

            'Add the area code
            If AreaCode.Length <> 0 Then
                sReturn &= "(" & AreaCode & ")"
            End If
            'Add the phone number
            If PhoneNmbr.Length <> 0 Then
                If PhoneNmbr.Length = 7 Then
                    sReturn &= PhoneNmbr.Substring(0, 3) & "-" & PhoneNmbr.Substring(3, 4)
                Else
                    sReturn &= PhoneNmbr
                End If
            End If
            'Add the extension
            If Extension.Length <> 0 Then
                If sReturn.Length <> 0 Then
                    sReturn &= " "
                End If
                If sReturn.IndexOf("x") = -1 Then
                    sReturn = sReturn & "ext. "
                End If
                sReturn = sReturn & Extension
            End If

            Return sReturn
        End Function

        ''' <summary>
        ''' Numeric input is formatted as a 9-digit pattern through CInt, and the format restores
        ''' leading zeros: "012345678" becomes 12345678 and then "012-34-5678". Non-numeric input,
        ''' including an empty string, is returned unchanged.
        ''' </summary>
        Private Function FormatSSN(ByVal SSN As String) As String
            Dim sSSN As String

            If IsNumeric(SSN) Then
                sSSN = Format(CInt(SSN), "000-00-0000")
                Return sSSN
            Else
                Return SSN
            End If
        End Function
        ''' <summary>
        ''' Disposes the lookup objects and cached tables this provider created, then calls the base
        ''' Dispose last. The application and current member, which were passed in or taken from it,
        ''' are only set to Nothing, not disposed.
        ''' </summary>
        Public Overloads Sub Dispose()
            _oApplication = Nothing
            _oCurrentMember = Nothing

            If Not _oDTAgencies Is Nothing Then
                _oDTAgencies.Dispose()
                _oDTAgencies = Nothing
            End If
            If Not _oAgCounties Is Nothing Then
                _oAgCounties.Dispose()
                _oAgCounties = Nothing
            End If
            If Not _oDTAgencyCounties Is Nothing Then
                _oDTAgencyCounties.Dispose()
                _oDTAgencyCounties = Nothing
            End If
            If Not _oZipCodes Is Nothing Then
                _oZipCodes.Dispose()
                _oZipCodes = Nothing
            End If
            If Not _oRestrictedSSN Is Nothing Then
                _oRestrictedSSN.Dispose()
                _oRestrictedSSN = Nothing
            End If

            If Not _oDTRestrictedSSN Is Nothing Then
                _oDTRestrictedSSN.Dispose()
                _oDTRestrictedSSN = Nothing
            End If

            MyBase.Dispose()
        End Sub

#End Region

    End Class

End Namespace
