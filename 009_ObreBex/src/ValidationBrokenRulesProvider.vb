' Checks one assistance application, held in a DataSet with heating and electric claims, against
' the business rules named by the constants below, and reports each outcome through AssertRule.
' The constructor fixes the application key, the acting agency, the application date, the program
' year and shared lookup tables. ValidateApplication then runs application-level checks, member
' checks, claims, notes, referrals, actions and trash stickers in a set order. Many checks ask a
' ValidationServer for heads of household, members, addresses or prior claims on other
' applications, and turn the hits into multi-line messages through the string formatters at the
' end. Member age counts and the program year feed the server-side recomputation of the points
' matrix.
Imports DrateRex.BL.Security
Imports ObreBex.SupportingData


Partial Public Class ValidationBrokenRulesProvider
    Inherits DrateRex.BL.WelleFen.Base


    ''' <summary>
    ''' Rule keys passed as the first AssertRule argument. One key can be raised in one method and
    ''' passed False in another: RULE_HOHNAMEMATCH is asserted in HOHNameChanged and asserted False
    ''' again from MemberDemographicsChanged when the HOH's name and DOB match another application.
    ''' Many checks in ValidateClaims, and the date checks, pass inline literal strings instead of
    ''' these constants.
    ''' </summary>
    Private Const RULE_HOHNAMEMATCH As String = "There is at least 1 application with a HOH with this name."
    Private Const RULE_MEMBERSSNMATCHESANOTHERMEMBER As String = "Member's SSN was used for a ***Member*** on at least 1 prior application."
    Private Const RULE_MEMBESSSNMATCHESANOTHERHOH As String = "Member's SSN was used for the ***Head of Household*** on at least 1 prior application."

    Private Const RULE_HOHDEMOGRAPHICSMATCH As String = "HOH: There is at least 1 application with a HOH or Member with this name/DOB."
    Private Const RULE_MEMBERDEMOGRAPHICSMATCH As String = "MEMBER: There is at least 1 application with a HOH or Member with this name/DOB."

    Private Const RULE_MEMBERSSNMATCHESHOHSSNONTHISAPP As String = "Member's SSN matches this application's HOH's SSN."
    Private Const RULE_MEMBERSSNMATCHESANOTHERMEMBERONTHISAPP As String = "Member's SSN matches another member's SSN on THIS application."
    Private Const RULE_HOHDOBAFTERTODAY As String = "The HOH's DOB is after today."
    ''' <summary>
    ''' MemberDOBValidate raises this rule from a single test, a DOB later than the application date
    ''' plus nine months; it makes no separate comparison with today.
    ''' </summary>
    Private Const RULE_MEMBERDOBAFTERTODAY As String = "The member's DOB is after today and more than 9 months from the app date."
    ''' <summary>
    ''' MemberDOBValidate reads a null DOB as Date.MinValue, which is earlier than 1/1/1900, so a
    ''' missing DOB also breaks this rule and the member version below.
    ''' </summary>
    Private Const RULE_HOHDOBTOEARLY As String = "The HOH's DOB is before 1/1/1900."
    Private Const RULE_MEMBERDOBTOEARLY As String = "The member's DOB is before 1/1/1900."

    Private Const RULE_HOHSSNMATCHESANOTHERHOH As String = "HOH's SSN was used for the ***Head of Household*** on at least 1 prior application."
    ''' <summary>
    ''' ValidateMemberIncome raises this for non-HOH members only, measures the 18 years back from
    ''' today rather than from the application date, and tests for an Income of exactly 0.
    ''' </summary>
    Private Const RULE_MEMBERADULTNOINCOME As String = "The member is 18 or older and has zero income"
    ''' <summary>
    ''' ValidateHOHIncome takes the first row returned for Income = MAX(Income) and breaks the rule
    ''' when that row is not the HOH, so in a tie the row order decides.
    ''' </summary>
    Private Const RULE_HOHMUSTHAVEHIGHESTINCOME As String = "The current HOH does not have the highest income"
    ''' <summary>
    ''' CountyChanged raises this one, or RULE_COMMUNITYISOUTSIDEOFAGENCY under the EvvaRex license,
    ''' when the application's CountyKey is not among the counties loaded for the acting agency.
    ''' </summary>
    Private Const RULE_COUNTYISOUTSIDEOFAGENCY As String = "The county for this application is not in this agencies list of counties served."
    Private Const RULE_COMMUNITYISOUTSIDEOFAGENCY As String = "The community for this application is not in this agencies list of communities served."

    Private Const RULE_HOHSSNISONRESTRICTEDLIST As String = "The SSN for this HOH is on the restricted list."
    Private Const RULE_MEMBERSSNISONRESTRICTEDLIST As String = "The SSN for a member is on the restricted list."

    ''' <summary>
    ''' Used by ApplicationDateChanged, which counts whole days from the application date to today
    ''' and breaks at 15 or more.
    ''' </summary>
    Private Const RULE_APPLICATIONDATEISTOOOLD As String = "The application date is more than 2 weeks ago."
    Private Const RULE_APPLICATIONDATEISAFTERTODAY As String = "The application date is after today."

    Private Const RULE_EAPAPPROVEDSTATUSREQUIREDCOOL As String = "The EAP application status must be set to 'APPROVED' because the Summer Cool has been 'APPROVED'."
    Private Const RULE_EAPAPPROVEDSTATUSREQUIREDFILL As String = "The EAP application status must be set to 'APPROVED' because the Summer Fill has been 'APPROVED'."

    ''' <summary>
    ''' StatusChanged breaks this when the EAP status is not approved, the state-fund claims net to
    ''' a non-zero amount, and the whole-application claim total is also non-zero.
    ''' </summary>
    Private Const RULE_STATEWIDEFUNDONCLAIMSWITHOUTEAPAPPROVEDSTATUS As String = "Invalid EAP Status on Application."
    Private Const RULE_LOCALFUNDONCLAIMSWITHOUTEAPORLOCALAPPROVEDSTATUS As String = "Invalid EAP or Local Status on Application."
    Private Const RULE_DWELLINGTYPEINVALID As String = "Invalid Dwelling Type selected."
    Private Const RULE_PRIMARYHEATINVALID As String = "Invalid Primary Heating Source selected."
    Private Const RULE_CRISISAMOUNTISOVERCRISISLIMIT As String = "The crisis amount entered exceeds the Crisis funding program maximum benefit limit."
    Private Const RULE_SUBSIDIZEDINVALID As String = "Dwelling is subsidized AND a CRISIS benefit is present."
    Private Const RULE_ELEC_CLAIM_ELEC_INCL As String = "Dwelling has elecric included and there is an electric claim."
    Private Const RULE_HEAT_CLAIM_HEAT_INCL As String = "Dwelling has heat included and there is a heat claim."
    Private Const RULE_ZERO_INCOME As String = "Total household income is $0."
    Private Const RULE_OWNERSHIPREQUIRED As String = "The home's ownership must be set for all APPROVED EAP applications."
    ''' <summary>
    ''' CheckMemberAgainstIneligibleClients matches a member on SSN, or on the exact first name,
    ''' last name and DOB text, and the condition is True only while the application is not in the
    ''' denied EAP status.
    ''' </summary>
    Private Const RULE_MEMBERISONINELIGIBLECLIENTSLIST As String = "Either the SSN or the First Name, Last Name, and DOB combination is on the ineligible client list."
    Private Const RULE_CRISIS_CLAIM_ON_SUBSIDIZED_HOUSEHOLD As String = "Crisis claims on subsidized households must equal zero."
    Private Const RULE_HEAT_SOURCE_INOPERABLE_WITH_NON_ZERO_CLAIMS As String = "An application cannot have an inoperable heat source and a total value of claims that is non-zero."
    Private Const RULE_CFL_REQUIRED_PARAMETERS As String = "If CFL Program is checked, year built and an electric account number are required."
    ''' <summary>
    ''' Raised in ValidateClaims when an electric vendor is set, no vendor-sponsored program is
    ''' chosen on the application, and the vendor's program still has participation remaining.
    ''' </summary>
    Private Const RULE_CFL_IS_AVAILABLE As String = "This application qualifies for CFL program"
    ''' <summary>
    ''' Raised when crisis and emergency-crisis claims total more than zero and either the electric
    ''' or the heating denial key on the application equals 411.
    ''' </summary>
    Private Const RULE_DENIAL_WITH_AMOUNT_AND_LIHEAP As String = "A claim exists for a utility that has a large credit for Liheap Crisis."
    Private Const RULE_OPT_IN_TEXT_AND_OR_EMAIL As String = "Email/Text notification is marked with no email or text information"

    'member variables
    Private _oMyValidationServer As New ValidationServer
    ''' <summary>
    ''' The caller's DataSet, held by reference. The checks expect an Application table with a row
    ''' 0, plus Members, Claims, Notes, Referrals, Actions, TrashStickers and IncomeTypes tables.
    ''' </summary>
    Private _oApplicationData As DataSet
    Private _nApplicationKey As Integer
    ''' <summary>
    ''' Taken from oUser.ActAsAgencyKey, not from the application row; the matrix and referral
    ''' checks read the row's AgencyKey column instead, so the two may differ.
    ''' </summary>
    Private _nAgencyKey As Integer
    Private _oVendor As New SupportingData.Vendors
    Private _oCodes As New SupportingData.Codes
    Private _oAgencies As New SupportingData.Agencies
    Private _oFundPrograms As New SupportingData.fiscal.FundPrograms
    ''' <summary>
    ''' Searched with Rows.Find using a one-element key array, which needs a single-column primary
    ''' key on the loaded table.
    ''' </summary>
    Private _oRestrictedSSNs As New RestrictedSSN
    Private _oAgencyCounties As New SupportingData.AgencyCounties
    Private _oPovServer As New SupportingData.Poverty
    Private _dApplicationDate As DateTime
    ''' <summary>
    ''' Program year passed to the server lookups and used by the crisis checks. The constructor
    ''' takes it from the ProgramYear column, or else finds the year whose StartDate to EndDate
    ''' range holds the application date, and leaves 0 when none does. ValidateClaims reads the
    ''' column itself and falls back to 0 without the date lookup.
    ''' </summary>
    Private _ProgramYear As Integer

    'household member counts
    Private _nCountInHousehold As Integer
    ''' <summary>
    ''' Filled by CalculateCounts from ages at the application date: elderly means 60 or older and
    ''' _nCount0_5 means 5 or younger. Case 10 of the points matrix reads the disabled, elderly and
    ''' young-child counts.
    ''' </summary>
    Private _nCountElderly As Integer
    Private _nCountDisabled As Integer
    Private _nCount0_5 As Integer

    ''' <summary>
    ''' Binds the checker to one application. Row 0 of Application must exist with a non-null
    ''' dteApplication, since CDate runs on it directly. Every lookup is loaded here once and shared
    ''' by later checks, so construction has to finish before ValidateApplication or any public
    ''' Validate method is called.
    ''' </summary>
    Public Sub New(ByVal ApplicationKey As Integer, ByRef oData As DataSet)
        _oApplicationData = oData

        ' Assigned before any check runs, so each AssertRule call later in this class comes after
        ' the BrokenRules table of this data set is in place.
        oBrokenRules = _oApplicationData.Tables("BrokenRules")

        _nApplicationKey = ApplicationKey

        _nAgencyKey = oUser.ActAsAgencyKey
        _dApplicationDate = CDate(_oApplicationData.Tables("Application").Rows(0)("dteApplication"))
        'Determine ProgramYear of Application
        If _oApplicationData.Tables("Application").Columns.Contains("ProgramYear") Then
            _ProgramYear = CInt(_oApplicationData.Tables("Application").Rows(0)("ProgramYear"))
        Else
            Dim oPY As New SupportingData.ProgramYears
            oPY.LoadExisting()
            Dim App_PY_View As New DataView(oPY.ObjectData)
            ' Date literals in a RowFilter use the #MM/dd/yyyy# form, so the invariant culture
            ' keeps the filter valid under any locale. For an application on day 3 of month 11 of
            ' year Y the filter reads #11/03/Y# >= StartDate AND #11/03/Y# <= EndDate, and the
            ' first matching row supplies the year.
            App_PY_View.RowFilter = "#" & _dApplicationDate.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "# >= StartDate AND #" & _dApplicationDate.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "# <=EndDate"
            If App_PY_View.Count = 0 Then
                ' 0 marks an unknown year; it is passed on into every server query that takes
                ' _ProgramYear and selects the Case Else branch of the crisis maximum in
                ' ValidateCrisisAmount.
                _ProgramYear = 0 'Program year was not found so it is invalid
            Else
                _ProgramYear = CInt(App_PY_View.Item(0).Item("ProgramYear"))
            End If
        End If

        ' Lookups shared by the checks: vendors and fund programs for claims, codes for
        ' internal-ID keys, every agency for contact text, restricted SSNs, agency counties and
        ' poverty guidelines.
        _oVendor.LoadExisting(_nAgencyKey, -1, "")
        _oCodes.LoadExisting()
        _oAgencies.LoadExisting(-1)
        _oFundPrograms.LoadExisting(_nAgencyKey, 0, True, False)
        _oRestrictedSSNs.LoadExisting(_nAgencyKey)
        ' The county set is loaded with "SD" under the EvvaRex license and "IN" otherwise, the
        ' same license split CountyChanged uses to choose its rule.
        _oAgencyCounties.LoadExisting(IIf(oUser.UserLicense.Equals("EvvaRex"), "SD", "IN"), _nAgencyKey)
        _oPovServer.LoadExisting(0, #1/1/1900#)
        ' Runs last because it reads Members and the application date; its counts have to exist
        ' before ValidateCalcPointsMatrix, which ValidateApplicationData reaches first.
        CalculateCounts()

    End Sub

    ''' <summary>
    ''' Entry point after construction. Application-level checks, including the matrix
    ''' recomputation, run first; member, claim, note, referral, action and trash-sticker checks
    ''' follow, then the HOH income check and the claim members.
    ''' </summary>
    Public Sub ValidateApplication()
        ValidateApplicationData()
        ValidateMembers()
        ValidateClaims()
        ValidateNotes()
        ValidateReferrals()
        ValidateActions()
        ValidateTrashStickers()
        ' ValidateMembers already ends with this same call, so the HOH income rule is asserted
        ' twice per pass against the same Members table.
        ValidateHOHIncome(_oApplicationData.Tables("Members"))
        ValidateClaimMembers()
    End Sub


#Region "Member level validation rules"

    ''' <summary>
    ''' Order matters per member: HOHNameChanged runs before MemberDemographicsChanged, which may
    ''' assert the HOH name rule False or run HOHNameChanged again, so the demographic pass decides
    ''' the final name-rule state for the HOH.
    ''' </summary>
    Private Sub ValidateMembers()
        'Validate each member 
        For Each M As DataRow In _oApplicationData.Tables("Members").Rows
            HOHNameChanged(M)
            HOHSSNChanged(M)
            MemberDemographicsChanged(M)
            MemberDOBValidate(M)
            CheckMemberAgainstHOH(M)
            CheckMemberAgainstOtherMembers(M)
            CheckMemberAgainstThisAppsMembers(M)
            CheckMemberAgainstRestrictedSSN(M)
            ValidateMemberIncome(M)
            CheckMemberAgainstIneligibleClients(M)
        Next

        'validate the HOH has the highest income other than Zero
        ValidateHOHIncome(_oApplicationData.Tables("Members"))
    End Sub

    ''' <summary>
    ''' Looks up heads of household with the same first and last name on other applications through
    ''' GetHOHByName, scoped by agency, application key and program year. Non-HOH rows, and rows
    ''' with an empty first or last name, leave without any assert. With hits, the rule is asserted
    ''' True with one detail block per hit; with none, it is asserted False.
    ''' </summary>
    Private Sub HOHNameChanged(ByRef oRow As DataRow)
        Dim nCount2 As Integer = 0
        Dim dt As DataTable
        Dim oCheckParams(0) As Object

        Dim nCount As Integer = 0
        Dim BrokenRuleString As String = "There is a Head of Household with this name on "

        Dim crow As DataRow
        Dim sFirst As String
        Dim sLast As String
        Dim key As String


        'We only want head of household rows
        If Not oRow("IsHOH") Then Exit Sub

        ' Nulls become empty strings so the length product below is zero when either name is
        ' missing; a first name of length 4 and an empty last name give 4 * 0 = 0, and the method
        ' exits.
        sFirst = CStr(IIf(IsDBNull(oRow("FirstName")), "", oRow("FirstName")))
        sLast = CStr(IIf(IsDBNull(oRow("LastName")), "", oRow("LastName")))
        key = CStr(IIf(IsDBNull(oRow("UniqueKey")), "", oRow("UniqueKey")))
        'dont waste our time
        If sFirst.Length * sLast.Length = 0 Then Exit Sub

        ' The server reply goes through DeCompressDataTable first; a Nothing result takes the same
        ' path as an empty table and asserts False.
        dt = DeCompressDataTable(_oMyValidationServer.GetHOHByName(sFirst, sLast, _nAgencyKey, True, _nApplicationKey, _ProgramYear))
        Dim RuleString As String = RULE_HOHNAMEMATCH
        If dt IsNot Nothing AndAlso dt.Rows.Count <> 0 Then

            nCount2 = dt.Rows.Count

            ' The message head depends on the hit count: one hit reads "...on another
            ' application.", three read "...on 3 other applications", and the block headers switch
            ' from "Application information:" to numbered "Application n information:".
            If nCount2 = 1 Then
                BrokenRuleString = BrokenRuleString & "another application."
            Else
                BrokenRuleString = BrokenRuleString & nCount2.ToString & " other" & " applications"
            End If

            For Each crow In dt.Rows
                nCount += 1
                BrokenRuleString &= vbCrLf & vbCrLf
                If nCount2 > 1 Then
                    BrokenRuleString &= "Application " & nCount.ToString & " information:" & vbCrLf
                Else
                    BrokenRuleString &= "Application information:" & vbCrLf
                End If
                ' Hits at the acting agency show the other HOH's name, SSN, DOB, date, status and
                ' address; hits at another agency show only that agency's contact block, the
                ' application date and status.
                If CBool(crow("ForThisAgency")) Then
                    BrokenRuleString &= FormatHOHInformation(crow)
                Else
                    BrokenRuleString &= FormatAgencyInformation(CInt(crow("AgencyKey")), CDate(crow("dteApplication")), CStr(crow("AppStatus")))
                End If
            Next
            AssertRule(RuleString, True, True, True, BrokenRuleString, key)
        Else
            AssertRule(RuleString, False, True, True, "", key)
        End If


    End Sub

    ''' <summary>
    ''' Same lookup as HOHNameChanged but by SSN through GetHOHBySSN, with the current member's own
    ''' details placed before the hits. After the duplicate rule it applies the restricted-SSN rule
    ''' for the HOH. Non-HOH rows, a null IsHOH, a null SSN and the SSN values 000000000 and
    ''' 999999999 leave before either rule is asserted.
    ''' </summary>
    Private Sub HOHSSNChanged(ByRef oRow As DataRow)

        Dim BrokenRuleString As String = "There is a Head of Household with this SSN on "
        Dim cRow As DataRow
        Dim nCount As Integer = 0

        Dim nCount2 As Integer = 0
        Dim sSSN As String
        Dim key As String

        'We only want head of household rows

        If Not IIf(IsDBNull(oRow("IsHOH")), False, oRow("IsHOH")) Then Exit Sub

        ' A null SSN is turned into 000000000 so the next test makes the method exit for it as
        ' well.
        sSSN = CStr(IIf(IsDBNull(oRow("SSN")), "000000000", oRow("SSN")))

        If sSSN = "000000000" Or sSSN = "999999999" Then Exit Sub
        key = CStr(IIf(IsDBNull(oRow("UniqueKey")), "", oRow("UniqueKey")))


        Dim dt As DataTable = DeCompressDataTable(_oMyValidationServer.GetHOHBySSN(sSSN, _nAgencyKey, False, _nApplicationKey, _ProgramYear))
        Dim RuleString As String = RULE_HOHSSNMATCHESANOTHERHOH
        If dt IsNot Nothing AndAlso dt.Rows.Count <> 0 Then


            nCount2 = dt.Rows.Count

            If nCount2 = 1 Then
                BrokenRuleString = BrokenRuleString & "another application."
            Else
                BrokenRuleString = BrokenRuleString & dt.Rows.Count.ToString & " other" & " applications"
            End If

            BrokenRuleString &= vbCrLf & vbCrLf

            ' The current member block comes before the hits so the message shows both sides of
            ' each match.
            BrokenRuleString &= FormatCurrentMemberInformation(oRow)
            For Each cRow In dt.Rows
                nCount += 1
                BrokenRuleString &= vbCrLf & vbCrLf
                If nCount2 > 1 Then
                    BrokenRuleString &= "Application " & nCount.ToString & " information:" & vbCrLf
                Else
                    BrokenRuleString &= "Application information:" & vbCrLf
                End If

                If CBool(cRow("ForThisAgency")) Then
                    BrokenRuleString &= FormatHOHInformation(cRow)
                Else
                    BrokenRuleString &= FormatAgencyInformation(CInt(cRow("AgencyKey")), CDate(cRow("dteApplication")), CStr(cRow("AppStatus")))
                End If
            Next
            AssertRule(RuleString, True, True, False, BrokenRuleString, key)
        Else
            AssertRule(RuleString, False, True, False, "", key)
        End If

        ' Users holding EditAppsWithRestrictedSSN never get the HOH restricted-list rule. For everyone
        ' else it breaks when the SSN is on the agency's restricted list.
        If Not oUser.CanDoThis(RIAAIdentity.RIAAFunctions.EditAppsWithRestrictedSSN) Then
            Dim oRestSSNParam(0) As Object
            oRestSSNParam(0) = sSSN
            BrokenRuleString = "You do not have the proper security privileges to view/edit applications when the HOH's SSN is on the restricted list."
            AssertRule(RULE_HOHSSNISONRESTRICTEDLIST, _oRestrictedSSNs.ObjectData.Rows.Find(oRestSSNParam) IsNot Nothing, True, False, BrokenRuleString, key)
        End If

    End Sub

    ''' <summary>
    ''' Applies two DOB bounds chosen by IsHOH. A HOH's DOB may not be later than today; any other
    ''' member's DOB may not be later than the application date plus nine months. Both must be on or
    ''' after 1/1/1900. IsHOH goes through CBool directly, so this method expects a non-null IsHOH.
    ''' </summary>
    Private Sub MemberDOBValidate(ByRef oRow As DataRow)
        Dim dDOB As Date = CDate(IIf(IsDBNull(oRow("DOB")), Date.MinValue, oRow("DOB")))

        Dim sName As String = CStr(IIf(IsDBNull(oRow("FullName")), "", oRow("FullName")))

        Dim key As String = CStr(IIf(IsDBNull(oRow("UniqueKey")), "", oRow("UniqueKey")))
        If CBool(oRow("IsHOH")) Then
            AssertRule(RULE_HOHDOBAFTERTODAY, dDOB > Date.Today, True, False, "The DOB for HOH, " & sName & ", is after today.", key)
            AssertRule(RULE_HOHDOBTOEARLY, dDOB < #1/1/1900#, True, False, "The DOB for HOH, " & sName & ", is before 1/1/1900.", key)
        Else
            ' Example: for an application on day 15 of month 3, AddMonths(9) gives day 15 of month
            ' 12 of the same year; a member DOB one day later breaks the rule, while a DOB on that
            ' day does not.
            AssertRule(RULE_MEMBERDOBAFTERTODAY, dDOB > _dApplicationDate.AddMonths(9), True, False, "The DOB for member, " & sName & ", is greater than 9 months from the app date.", key)
            AssertRule(RULE_MEMBERDOBTOEARLY, dDOB < #1/1/1900#, True, False, "The DOB for member, " & sName & ", is before 1/1/1900.", key)
        End If

    End Sub

    ''' <summary>
    ''' Looks for any HOH or member with the same first name, last name and DOB on other
    ''' applications through GetHOHByDemographics, choosing the HOH or member rule key by IsHOH.
    ''' Empty names, or a DOB before 1/1/1900 (which includes a null DOB read as Date.MinValue),
    ''' leave without an assert. For a HOH it also settles the name-only rule: a demographic match
    ''' asserts it False, and no match reruns HOHNameChanged.
    ''' </summary>
    Private Sub MemberDemographicsChanged(ByRef oRow As DataRow)
        Dim bIsHOH As Boolean
        Dim dDOB As Date
        Dim nCount As Integer = 0
        Dim dt As DataTable
        Dim nCount2 As Integer = 0
        Dim oCheckParams(0) As Object
        Dim crow As DataRow
        Dim sFirst As String
        Dim sLast As String
        Dim sUniqueKey As String
        Dim sText As String = ""

        sFirst = CStr(IIf(IsDBNull(oRow("FirstName")), "", oRow("FirstName")))
        sLast = CStr(IIf(IsDBNull(oRow("LastName")), "", oRow("LastName")))
        dDOB = CDate(IIf(IsDBNull(oRow("DOB")), Date.MinValue, oRow("DOB")))
        bIsHOH = CBool(IIf(IsDBNull(oRow("IsHOH")), False, oRow("IsHOH")))
        sUniqueKey = CStr(IIf(IsDBNull(oRow("UniqueKey")), "", oRow("UniqueKey")))

        'dont waste our time
        If sFirst.Length * sLast.Length = 0 Then Exit Sub
        If dDOB = #12/31/1899# Then Exit Sub

        If dDOB < #1/1/1900# Then Exit Sub
        dt = DeCompressDataTable(_oMyValidationServer.GetHOHByDemographics(sFirst, sLast, dDOB, _nAgencyKey, False, _nApplicationKey, _ProgramYear))
        Dim RuleString As String
        If bIsHOH Then
            RuleString = RULE_HOHDEMOGRAPHICSMATCH
        Else
            RuleString = RULE_MEMBERDEMOGRAPHICSMATCH
        End If
        If dt IsNot Nothing AndAlso dt.Rows.Count <> 0 Then

            ' Example text for a member with two hits: "For the Member, <FullName>, there are 2
            ' other applications that have a HOH or Member with the same name and DOB", followed
            ' by a numbered block per hit.
            nCount2 = dt.Rows.Count
            sText = "For the"
            If bIsHOH Then
                sText &= " HOH"
            Else
                sText &= " Member"
            End If
            sText += ", " + oRow("FullName") + ", there"
            If nCount2 = 1 Then
                sText &= " is 1 other application that has"
            Else
                sText &= " are " & nCount2.ToString & " other applications that have"
            End If
            sText &= " a HOH or Member with the same name and DOB"
            For Each crow In dt.Rows
                nCount += 1
                sText = sText & vbCrLf & vbCrLf
                If nCount2 > 1 Then
                    sText &= "Application " & nCount.ToString & " information:" & vbCrLf
                Else
                    sText &= "Application information:" & vbCrLf
                End If

                If CBool(crow("ForThisAgency")) Then
                    sText &= FormatHOHInformation(crow)
                    sText &= vbCrLf & "The household member name/SSN is listed as:"
                    sText += vbCrLf + "Name: " + crow("MemberName")
                    ' Marks the matched person as the HOH of that other application when its HOH
                    ' and member person keys are equal.
                    If crow("HOHPersonKey") = crow("MemberPersonKey") Then
                        sText &= " (HOH)"
                    End If
                    sText &= vbCrLf & "SSN: " & FormatSSN(CStr(crow("MemberSSN")))
                    sText &= vbCrLf & "DOB: " & CDate(crow("MemberDOB")).ToShortDateString
                Else
                    sText &= FormatAgencyInformation(CInt(crow("AgencyKey")), CDate(crow("dteApplication")), CStr(crow("AppStatus")))
                End If
            Next

            ' The name-only rule is asserted False here, so for this HOH the hit is carried by the
            ' name+DOB rule alone.
            If bIsHOH Then
                AssertRule(RULE_HOHNAMEMATCH, False, True, True, "", sUniqueKey)
            End If
            AssertRule(RuleString, True, True, True, sText, sUniqueKey)
        Else
            AssertRule(RuleString, False, True, True, "", sUniqueKey)
            If bIsHOH Then
                ' With no name+DOB match, the name-only rule is asserted again from a fresh
                ' GetHOHByName lookup for this HOH row.
                HOHNameChanged(oRow)
            End If
        End If


    End Sub

    ''' <summary>
    ''' Checks whether this member's SSN, HOH or not, was used by a head of household on another
    ''' application, via GetHOHBySSN. Unlike HOHSSNChanged, a null SSN becomes an empty string,
    ''' which is not among the skipped values, so the server is queried with "" in that case. The
    ''' message lists the current member first, then one block per hit.
    ''' </summary>
    Private Sub CheckMemberAgainstHOH(ByRef oRow As DataRow)

        Dim BrokenRuleString As String = "There is a Head of Household with this SSN on "
        Dim cRow As DataRow
        Dim nCount As Integer = 0
        Dim nCount2 As Integer = 0

        Dim sSSN As String = CStr(IIf(IsDBNull(oRow("SSN")), "", oRow("SSN")))
        Dim sKey As String = CStr(IIf(IsDBNull(oRow("UniqueKey")), "", oRow("UniqueKey")))


        If sSSN = "000000000" Or sSSN = "999999999" Then Exit Sub

        Dim dt As DataTable = DeCompressDataTable(_oMyValidationServer.GetHOHBySSN(sSSN, _nAgencyKey, False, _nApplicationKey, _ProgramYear))
        Dim RuleString As String = RULE_MEMBESSSNMATCHESANOTHERHOH
        If dt IsNot Nothing AndAlso dt.Rows.Count <> 0 Then


            nCount2 = dt.Rows.Count

            If nCount2 = 1 Then
                BrokenRuleString = BrokenRuleString & "another application."
            Else
                BrokenRuleString = BrokenRuleString & dt.Rows.Count.ToString & " other" & " applications"
            End If

            BrokenRuleString &= vbCrLf & vbCrLf
            BrokenRuleString &= FormatCurrentMemberInformation(oRow)
            For Each cRow In dt.Rows
                nCount += 1
                BrokenRuleString &= vbCrLf & vbCrLf
                If nCount2 > 1 Then
                    BrokenRuleString &= "Application " & nCount.ToString & " information:" & vbCrLf
                Else
                    BrokenRuleString &= "Application information:" & vbCrLf
                End If

                If CBool(cRow("ForThisAgency")) Then
                    BrokenRuleString &= FormatHOHInformation(cRow)
                Else
                    BrokenRuleString &= FormatAgencyInformation(CInt(cRow("AgencyKey")), CDate(cRow("dteApplication")), CStr(cRow("AppStatus")))
                End If
            Next
            AssertRule(RuleString, True, True, True, BrokenRuleString, sKey)
        Else
            AssertRule(RuleString, False, True, True, "", sKey)
        End If



    End Sub

    ''' <summary>
    ''' Same pattern as CheckMemberAgainstHOH, but against members on other applications via
    ''' GetMembersBySSN. For hits at the acting agency the message adds the matched member's name,
    ''' formatted SSN and DOB below the other application's HOH details.
    ''' </summary>
    Private Sub CheckMemberAgainstOtherMembers(ByRef oRow As DataRow)

        Dim BrokenRuleString As String = "There is a member with this SSN on "
        Dim cRow As DataRow
        Dim nCount As Integer = 0
        Dim nCount2 As Integer = 0

        Dim sSSN As String = CStr(IIf(IsDBNull(oRow("SSN")), "", oRow("SSN")))
        Dim sKey As String = CStr(IIf(IsDBNull(oRow("UniqueKey")), "", oRow("UniqueKey")))

        If sSSN = "000000000" Or sSSN = "999999999" Then Exit Sub
        Dim dt As DataTable = DeCompressDataTable(_oMyValidationServer.GetMembersBySSN(sSSN, _nAgencyKey, False, _nApplicationKey, _ProgramYear))

        Dim RuleString As String = RULE_MEMBERSSNMATCHESANOTHERMEMBER
        If dt IsNot Nothing AndAlso dt.Rows.Count <> 0 Then

            nCount2 = dt.Rows.Count

            If nCount2 = 1 Then
                BrokenRuleString = BrokenRuleString & "another application."
            Else
                BrokenRuleString = BrokenRuleString & dt.Rows.Count.ToString & " other" & " applications"
            End If

            BrokenRuleString &= vbCrLf & vbCrLf

            BrokenRuleString &= FormatCurrentMemberInformation(oRow)
            For Each cRow In dt.Rows
                nCount += 1
                BrokenRuleString &= vbCrLf & vbCrLf
                If nCount2 > 1 Then
                    BrokenRuleString &= "Application " & nCount.ToString & " information:" & vbCrLf
                Else
                    BrokenRuleString &= "Application information:" & vbCrLf
                End If

                If CBool(cRow("ForThisAgency")) Then
                    BrokenRuleString &= FormatHOHInformation(cRow)
                    BrokenRuleString &= vbCrLf & "The household member name/SSN is listed as:"
                    BrokenRuleString += vbCrLf + "Name: " + cRow("MemberName")
                    BrokenRuleString &= vbCrLf & "SSN: " & FormatSSN(CStr(cRow("MemberSSN")))
                    BrokenRuleString &= vbCrLf & "DOB: " & CDate(cRow("MemberDOB")).ToShortDateString
                Else
                    BrokenRuleString &= FormatAgencyInformation(CInt(cRow("AgencyKey")), CDate(cRow("dteApplication")), CStr(cRow("AppStatus")))
                End If
            Next
            AssertRule(RuleString, True, True, True, BrokenRuleString, sKey)
        Else
            AssertRule(RuleString, False, True, True, "", sKey)
        End If
    End Sub
    Private Sub CheckMemberAgainstThisAppsHOH(ByRef oRow As DataRow)
        Dim BrokenRuleString As String = "The SSN for member " + _
             IIf(IsDBNull(oRow("FullName")), "", oRow("FullName")) + _
             " was already used for the *** Head of Household *** for THIS application."

        Dim sSSN As String = CStr(IIf(IsDBNull(oRow("SSN")), "", oRow("SSN")))
        Dim sKey As String = CStr(IIf(IsDBNull(oRow("UniqueKey")), "", oRow("UniqueKey")))

    End Sub
    ''' <summary>
    ''' Finds SSNs shared by two or more rows of this application's own Members table. The rule is
    ''' first asserted False with an empty key, then each group found is asserted True with a
    ''' message that grows group by group, so the last assert carries every group. Although called
    ''' per member, it scans the whole table; the passed row only decides, by its SSN, whether the
    ''' scan runs.
    ''' </summary>
    Private Sub CheckMemberAgainstThisAppsMembers(ByRef oRow As DataRow)
        Dim SSNHash As New Hashtable
        Dim srow As DataRow
        Dim crow As DataRow
        Dim BrokenRuleString As String = ""
        Dim itemString As String = ""
        Dim sSSN1 As String = ""
        Dim sSSN2 As String = ""

        ' When the current row holds 000000000 or 999999999 the whole-table scan is skipped for
        ' this call; calls for the other members still run it.
        If oRow("SSN").ToString() = "000000000" Or oRow("SSN").ToString() = "999999999" Then Exit Sub

        AssertRule(RULE_MEMBERSSNMATCHESANOTHERMEMBERONTHISAPP, False, True, True, BrokenRuleString, "")

        For Each crow In _oApplicationData.Tables("Members").Rows
            ' SSNHash holds UniqueKeys already reported. Example: A and B share an SSN and C
            ' differs. For crow = A, srow = B matches, itemString gets B's name and both A and B
            ' enter the hash, so the group is reported once. When crow reaches B it is already
            ' hashed and skipped, and B is not reported against A a second time.
            If SSNHash(crow("UniqueKey")) Is Nothing Then
                For Each srow In _oApplicationData.Tables("Members").Rows
                    If crow Is srow Then
                        Continue For
                    End If

                    sSSN1 = CStr(IIf(IsDBNull(crow("SSN")), "", crow("SSN")))
                    sSSN2 = CStr(IIf(IsDBNull(srow("SSN")), "", srow("SSN")))
                    ' Null SSNs are read as empty strings; two empty strings compare equal and are
                    ' not among the excluded values, so two members with null SSNs are grouped as
                    ' if they shared an SSN.
                    If SSNHash(srow("UniqueKey")) Is Nothing AndAlso sSSN1 = sSSN2 AndAlso (Not sSSN1 = "000000000" And Not sSSN1 = "999999999") Then

                        itemString += vbCrLf + IIf(IsDBNull(srow("FullName")), "", srow("FullName"))
                        If SSNHash(crow("UniqueKey")) Is Nothing Then
                            SSNHash.Add(crow("UniqueKey"), crow)
                        End If
                        SSNHash.Add(srow("UniqueKey"), srow)

                    End If

                Next

                ' A non-zero length converts to True. Groups after the first are separated by a
                ' dashed line, and itemString is cleared so the next crow starts its own list.
                If itemString.Length Then
                    If BrokenRuleString.Length Then
                        BrokenRuleString &= vbCrLf & vbCrLf & "--------------------------" & vbCrLf
                    End If
                    BrokenRuleString += "The SSN for " + _
                    IIf(IsDBNull(crow("FullName")), "", crow("FullName")) + _
                    ", " + FormatSSN(CStr(IIf(IsDBNull(crow("SSN")), "", crow("SSN")))) + _
                    ", was already used for the following member(s) on THIS application: " + vbCrLf

                    BrokenRuleString &= itemString
                    AssertRule(RULE_MEMBERSSNMATCHESANOTHERMEMBERONTHISAPP, True, True, True, BrokenRuleString, "")
                    itemString = ""
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Applies the restricted-SSN rule to non-HOH members; the HOH is handled at the end of
    ''' HOHSSNChanged. It exits for the two excluded SSN values, for users holding
    ''' EditAppsWithRestrictedSSN, and for rows whose IsHOH is True or null.
    ''' </summary>
    Private Sub CheckMemberAgainstRestrictedSSN(ByRef oRow As DataRow)
        If (oRow("SSN").ToString() = "000000000" OrElse oRow("SSN").ToString() = "999999999" OrElse oUser.CanDoThis(RIAAIdentity.RIAAFunctions.EditAppsWithRestrictedSSN)) OrElse IIf(IsDBNull(oRow("IsHOH")), True, oRow("IsHOH")) Then Exit Sub

        Dim oRestSSNParam(0) As Object
        oRestSSNParam(0) = oRow("SSN")

        Dim nKey As String = CStr(IIf(IsDBNull(oRow("UniqueKey")), "", oRow("UniqueKey")))


        Dim BrokenRuleString As String = "You do not have the proper security privileges to view/edit applications when a member's SSN is on the restricted list."

        ' The condition is True when Rows.Find locates this member's SSN on the agency's
        ' restricted list; the result is keyed by the member's UniqueKey.
        AssertRule(RULE_MEMBERSSNISONRESTRICTEDLIST, _oRestrictedSSNs.ObjectData.Rows.Find(oRestSSNParam) IsNot Nothing, True, False, BrokenRuleString, nKey)

    End Sub

    ''' <summary>
    ''' Matches the member against the ineligible clients list by SSN, or by exact first name, last
    ''' name and DOB. When nothing matches, no assert is made. When something matches, the first
    ''' matching row's Ineligible value chooses between two AssertRule calls with different third
    ''' and fourth flags, and in both the condition holds only while the EAP status differs from the
    ''' denied status.
    ''' </summary>
    Private Sub CheckMemberAgainstIneligibleClients(ByRef oRow As DataRow)
        'Checks the SSN and name/DOB against the ineligible client list
        Dim ssn As String = ""
        If Not IsDBNull(oRow("SSN")) Then
            ssn = CStr(oRow("SSN"))
        End If
        Dim fname As String = ""
        If Not IsDBNull(oRow("FirstName")) Then
            fname = CStr(oRow("FirstName"))
        End If
        Dim lname As String = ""
        If Not IsDBNull(oRow("LastName")) Then
            lname = CStr(oRow("LastName"))
        End If
        Dim dob As String = ""
        If Not IsDBNull(oRow("DOB")) Then
            dob = CStr(oRow("DOB"))
        End If

        ' The full list is loaded again on every call, and ValidateMembers calls this once per
        ' member row.
        Dim person As New IneligibleClientsServer
        person.LoadIneligibleClients()

        Dim reason As String

        ' DOB is compared as CStr text on both sides, so it matches only when the stored value
        ' converts to the same string as the member's DOB. The Not ssn = "" guard keeps a member
        ' without an SSN from matching list rows by SSN.
        Dim query = From row In person.ObjectData Where (row("SSN") = ssn And Not ssn = "") Or (row("FirstName") = fname And row("LastName") = lname And CStr(row("DOB")) = dob) Select row
        Dim lstRows = query.ToList

        reason = ""

        If lstRows.Count > 0 Then
            ' The message names the first matching row's client, the agency that listed it and its
            ' reason, even when several rows match.
            reason = String.Format("The member: {0} {1} was placed on the ineligible clients list by {2} because ""{3}""", lstRows.FirstOrDefault()("FirstName").ToString(), lstRows.FirstOrDefault()("LastName").ToString(), lstRows.FirstOrDefault()("AgencyName").ToString(), lstRows.FirstOrDefault()("Reason").ToString())
        End If

        Dim arow As DataRow = _oApplicationData.Tables("Application").Rows(0)

        ' A null EAP status reads as 0; any status other than the denied key keeps the condition
        ' True.
        Dim nStatus As Integer = CInt(IIf(IsDBNull((arow("EAPApplicationStatus"))), 0, arow("EAPApplicationStatus")))
        ' Ineligible is compared as the text "True" or "False"; any other text, such as that of a
        ' null, leaves the matched member without an assert.
        If lstRows.Count > 0 AndAlso lstRows.FirstOrDefault()("Ineligible").ToString() = "True" Then
            AssertRule(RULE_MEMBERISONINELIGIBLECLIENTSLIST, lstRows.Count > 0 AndAlso nStatus <> _oCodes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusDenied), False, False, reason, CStr(oRow("UniqueKey")))
        ElseIf lstRows.Count > 0 AndAlso lstRows.FirstOrDefault()("Ineligible").ToString() = "False" Then
            AssertRule(RULE_MEMBERISONINELIGIBLECLIENTSLIST, lstRows.Count > 0 AndAlso nStatus <> _oCodes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusDenied), True, True, reason, CStr(oRow("UniqueKey")))
        End If
    End Sub

#End Region

#Region "Application level validation rules"

    ''' <summary>
    ''' Validates each claim row, then the totals across claims. Per claim it checks vendor, claim
    ''' type, fund, electric minimum and maximum, fund maximum, unit counts, summer-fill conflicts,
    ''' crisis on budget billing, summer-only claims, account commas and zero claims on approved
    ''' applications. It collects per-fund and per-fund-vendor totals, regular and crisis totals and
    ''' heat, electric and air-conditioner flags, then tests them against the Matrix page benefits,
    ''' negative nets, prior air conditioners, duplicate accounts and denial keys.
    ''' </summary>
    Private Sub ValidateClaims()
        'Validate each claim
        'Validate the total claim amounts do not exceed the total benefit
        'Validate that the claim amounts do not exceed the EAP/CB amount

        Dim bInvalidAccountNmbr, bACUnitCountInvalid, bSummerOnlyClaim, bCrisisFund, bEAPApproved, bBelowMinElectric, bAboveMaxElectric, bElectricClaim, bInvalidElectricVendor, bFanUnitCountInvalid, bACClaim, bHeatClaim, bHeatWithoutElectric As Boolean
        Dim bSummerFillConflict, bTotalExceeded, bCrisisExceeded, bNotDistributed, bRegularExceeded, bValidClaimType, bValidFundSrc, bValidVendor As Boolean
        Dim AirConditioner As Boolean = False
        Dim AccountRuleBroken As Boolean = False
        Dim NegativeClaimEncountered As Boolean
        Dim ClaimDate, PreviousACDate As Date
        Dim dictFundTotals As Hashtable
        Dim dictFundVendorTotals As Hashtable
        Dim nCrisisBudget, nRegularBudget, nClaimAmount, nOverage, nPreviousSummerFillAmount As Decimal
        Dim nClaimTotalCrisis, nClaimTotalRegularNet, nClaimTotalRegular, nClaimTotalElectricNet As Decimal
        Dim nClaimTypeCK, nFundProgramKey, nVendorKey, nHeatCK, nExistingEAPAPPStatus, nUnitCount, nProgramYear As Integer
        Dim oClaimRow, oApp As DataRow
        Dim AccountNmbr As String = ""
        Dim sClaimKey As String = ""
        Dim ClaimInformation As String
        Dim SummerFillAccount As String
        Dim sHOHSSN As String
        Dim sMemberSSNs As String
        Dim PreviousClaimAccntNmbr As String
        Dim PreviousAirConditionDate As String
        Dim oFundTotal As DictionaryEntry
        Dim oFundVendorTotal As DictionaryEntry

        ClaimInformation = ""
        bHeatClaim = False
        bElectricClaim = False
        bACClaim = False
        PreviousAirConditionDate = ""
        PreviousClaimAccntNmbr = ""
        SummerFillAccount = ""
        oApp = _oApplicationData.Tables("Application").Rows(0)
        dictFundTotals = New Hashtable
        dictFundVendorTotals = New Hashtable

        ' The HOH SSN and the comma-joined member SSNs feed the previous summer fill lookup here;
        ' the HOH SSN alone feeds the previous air-conditioner lookup after the loop.
        sHOHSSN = GetHOHSSN()
        sMemberSSNs = GetMemberSSNs()

        ' This local program year comes from the column or is 0 and drives the year-specific
        ' branches below, while the vendor-sponsored program lookup uses the constructor's
        ' _ProgramYear.
        If oApp.Table.Columns.Contains("ProgramYear") Then
            nProgramYear = CInt(oApp.Item("ProgramYear"))
        Else
            nProgramYear = 0
        End If

        ' A previous summer fill above zero, together with a regular or emergency-regular heating
        ' fuel claim over 200, breaks the summer-fill rules inside the loop.
        nPreviousSummerFillAmount = CDec(_oMyValidationServer.GetPreviousSummerFill(_nAgencyKey, sHOHSSN, sMemberSSNs, nProgramYear))
        ' A null date becomes Nothing, which CDate turns into Date.MinValue before it reaches
        ' GetPreviousClaimAccountNmbr.
        Dim ApplicationDate As Date = CDate(IIf(IsDBNull(oApp("dteApplication")), Nothing, oApp("dteApplication")))
        nCrisisBudget = CDec(IIf(IsDBNull(oApp("BenefitCrisis")), 0, oApp("BenefitCrisis")))

        nRegularBudget = CDec(IIf(IsDBNull(oApp("BenefitRegular")), 0, oApp("BenefitRegular")))
        nHeatCK = CInt(IIf(IsDBNull(oApp("HeatFuelCK")), 0, oApp("HeatFuelCK")))
        nExistingEAPAPPStatus = CInt(IIf(IsDBNull(oApp("EAPApplicationStatus")), 0, oApp("EAPApplicationStatus")))

        'Check the elec vendor sponsored program used for this application
        Dim oVSPValidationRow As DataTable
        ' Vendor-sponsored program checks run only when an electric vendor is set on the
        ' application. With a program selected, "Program completely filled." breaks when remaining
        ' participation is under 1 and the application is not already a participant in this
        ' program year; with none selected, RULE_CFL_IS_AVAILABLE is raised while participation
        ' remains.
        If Not IsDBNull(oApp("ElectricEAPVendorKey")) Then
            oVSPValidationRow = _oMyValidationServer.ApplicationVendorSponsoredPrograms(CInt(oApp("ElectricEAPVendorKey")), _ProgramYear)
            If Not IsDBNull(oApp("VendorSponsoredProgramKey")) AndAlso (oApp("VendorSponsoredProgramKey")) <> 0 Then
                Dim ClaimSrv As New Claims
                Dim dt As DataTable = ClaimSrv.ChkCurrentParticipationVendorSponsoredProgram(oUser, _nApplicationKey)
                Dim cntCFLAppInPY As Boolean = False
                ' cntCFLAppInPY becomes True when the participation table returned for this
                ' application has a row for this program year, which keeps the application out of
                ' the full-program rule.
                If Not dt Is Nothing AndAlso dt.Select("ProgramYear=" & nProgramYear.ToString).Count > 0 Then
                    cntCFLAppInPY = True
                End If
                If oVSPValidationRow.Rows.Count > 0 Then
                    AssertRule("Program completely filled.", oVSPValidationRow.Rows(0).Item("RemainingParticipation") < 1 AndAlso cntCFLAppInPY = False, True, False, "Program: " & oVSPValidationRow.Rows(0).Item("ProgramName").ToString & " has hit max participation.", "")
                Else
                    AssertRule("Program completely filled.", False, True, False, "", "")
                End If

            ElseIf IsDBNull(oApp("VendorSponsoredProgramKey")) OrElse oApp("VendorSponsoredProgramKey") = 0 Then
                If oVSPValidationRow.Rows.Count > 0 Then
                    AssertRule(RULE_CFL_IS_AVAILABLE, oVSPValidationRow.Rows(0).Item("RemainingParticipation") > 0, True, True, RULE_CFL_IS_AVAILABLE, "")
                End If
            End If
        End If


        ' Per-claim pass. Null fields default to 0, an empty string or Date.MinValue; a null
        ' ClaimTypeCK becomes 0 and so fails the claim type rule below.
        For Each oClaimRow In _oApplicationData.Tables("Claims").Rows
            nVendorKey = CInt(IIf(IsDBNull(oClaimRow("EAPVendorKey")), 0, oClaimRow("EAPVendorKey")))
            nClaimTypeCK = CInt(IIf(IsDBNull(oClaimRow("ClaimTypeCK")), 0, oClaimRow("ClaimTypeCK")))
            nClaimAmount = CDec(IIf(IsDBNull(oClaimRow("ClaimAmount")), 0, oClaimRow("ClaimAmount")))
            ClaimDate = CDate(IIf(IsDBNull(oClaimRow("dteClaim")), Nothing, oClaimRow("dteClaim")))
            nFundProgramKey = CInt(IIf(IsDBNull(oClaimRow("EAPFPKey")), 0, oClaimRow("EAPFPKey")))
            nUnitCount = CInt(IIf(IsDBNull(oClaimRow("UnitCount")), 0, oClaimRow("UnitCount")))
            AccountNmbr = CStr(IIf(IsDBNull(oClaimRow("AccountNmbr")), "", oClaimRow("AccountNmbr")))
            sClaimKey = CStr(IIf(IsDBNull(oClaimRow("UniqueKey")), "", oClaimRow("UniqueKey")))
            ' ClaimInformation is appended to each per-claim message so the user can tell which
            ' claim broke a rule.
            ClaimInformation = GetClaimInformation(oClaimRow)
            'Keep track of funding sources used and amount for each source
            If dictFundTotals.ContainsKey(nFundProgramKey) Then
                ' Hashtable values are Objects, so += adds late-bound onto the stored Decimal.
                ' Claims of 300 and -350 on one fund leave -50, which breaks the negative-net rule
                ' after the loop.
                dictFundTotals(nFundProgramKey) += nClaimAmount
            Else
                dictFundTotals.Add(nFundProgramKey, nClaimAmount)
            End If
            ' The fund-vendor key is the two integers joined as text; fund 3 with vendor 12 is
            ' stored under "312".
            If dictFundVendorTotals.ContainsKey(nFundProgramKey & nVendorKey) Then
                dictFundVendorTotals(nFundProgramKey & nVendorKey) += nClaimAmount
            Else
                dictFundVendorTotals.Add(nFundProgramKey & nVendorKey, nClaimAmount)
            End If

            ' True when the claim type is electric and the vendor is not marked as an electric
            ' vendor; other claim types never set it.
            bInvalidElectricVendor = Not _oVendor.IsElectricVendorByKey(nVendorKey) And (nClaimTypeCK = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeElectric))

            ' Example with a ProgramElectricAdder of 50: a regular-fund electric claim of 30 is
            ' below the minimum, while one of -10 is not, because the test also requires
            ' nClaimAmount >= 0.
            bBelowMinElectric = (CDbl(nClaimAmount) < oUser.ProgramElectricAdder) AndAlso (nClaimAmount >= 0) AndAlso (nClaimTypeCK = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeElectric)) AndAlso (nFundProgramKey = _oFundPrograms.KeyByInternalID(fiscal.FundPrograms.CommonInternalIDs.Regular))

            ' The maximum uses the same ProgramElectricAdder as the minimum and is not set when
            ' the household heats with electricity.
            Select Case nProgramYear
                Case 2013, 2014
                    bAboveMaxElectric = (CDbl(nClaimAmount) > oUser.ProgramElectricAdder) And (nClaimTypeCK = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeElectric)) And (nFundProgramKey = _oFundPrograms.KeyByInternalID(fiscal.FundPrograms.CommonInternalIDs.Regular)) And Not nHeatCK = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeElectric)
                Case Else
                    bAboveMaxElectric = (CDbl(nClaimAmount) > oUser.ProgramElectricAdder) And (nClaimTypeCK = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeElectric)) And (nFundProgramKey = _oFundPrograms.KeyByInternalID(fiscal.FundPrograms.CommonInternalIDs.Regular)) And (nFundProgramKey = _oFundPrograms.KeyByInternalID(fiscal.FundPrograms.CommonInternalIDs.EmergencyRegular)) And Not nHeatCK = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeElectric)
            End Select

            AssertRule("Invalid electric vendor on claim.", bInvalidElectricVendor, False, False, "The vendor selected for the electric claim is not eligible to receive Electricity payments. Please select a vendor that has been marked as able to receive electric payments or mark the current vendor accordingly in the Vendor Maintenance Screen." & ClaimInformation, sClaimKey)

            'no minimum for an electric claim on an application approved by exception
            AssertRule("Invalid Minimum electric claim amount.Claim below $" & oUser.ProgramElectricAdder.ToString & ".", bBelowMinElectric And Not (nExistingEAPAPPStatus = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.EAPStatusOnHold)), True, True, "The minimum amount for an Electric claim is $" & oUser.ProgramElectricAdder.ToString & "." & ClaimInformation, sClaimKey)
            ' A claim exactly equal to ProgramElectricAdder passes both the minimum test (not
            ' below) and the maximum test (not above).
            AssertRule("Invalid Maximum electric claim amount. Claim exceeds $" & oUser.ProgramElectricAdder.ToString & ".", bAboveMaxElectric, True, True, "The maximum amount for an Electric claim for a household that is not all electric is $" & oUser.ProgramElectricAdder.ToString & "." & ClaimInformation, sClaimKey)

            ' The fund program maximum is checked per claim, not per application. Two claims of
            ' 300 on a fund with a 500 maximum each pass here. The fourth argument follows
            ' ApplicationsClaimsMaxBenefitOverride.
            nOverage = CDec(_oFundPrograms.FundProgramMaxBenefit(_nAgencyKey, nFundProgramKey, nProgramYear))
            AssertRule("Fund program maximum benefit exceeded on claim.", (nClaimAmount > nOverage), True, oUser.CanDoThis(RIAAIdentity.RIAAFunctions.ApplicationsClaimsMaxBenefitOverride), "This Claim has exceeded the Maximum Benefit allowable for this Fund Program. The current Maximum Benefit for this funding source is $" & nOverage.ToString & ClaimInformation, sClaimKey)

            'An air conditioner or fan claim needs a unit count of at least 1
            bACUnitCountInvalid = (nClaimTypeCK = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeAirCon) And nUnitCount <= 0)
            ' Example: a fan claim with a null UnitCount reads 0 and breaks the fan rule; a count
            ' of 1 passes.
            bFanUnitCountInvalid = (nClaimTypeCK = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeFans) And nUnitCount <= 0)
            AssertRule("Invalid unit count of number of Air Conditioners for Claim.", bACUnitCountInvalid, True, False, "Claim Type of Summer Cool - Air Conditioners was selected but the unit count of the number of Air Conditioners installed is less than 1.  Please enter the number of Air Conditioners installed or change the Claim Type." & ClaimInformation, sClaimKey)
            AssertRule("Invalid unit count of number of Fans for Claim.", bFanUnitCountInvalid, True, False, "Claim Type of Summer Cool - Fans was selected but the unit count of the number of Fans installed is less than 1.  Please enter the number of Fans installed or change the Claim Type." & ClaimInformation, sClaimKey)


            ' The next three rules pass Not of the validity test as the condition, so an invalid
            ' vendor, claim type or fund gives True; a claim type key of 0 fails nClaimTypeCK > 0.
            bValidVendor = _oVendor.IsValidVendorByKey(nVendorKey)
            AssertRule("Invalid vendor selected on Claim.", Not bValidVendor, False, False, "A valid vendor must be selected for each claim.  Please select a valid vendor from the Vendor drop down list." & ClaimInformation, sClaimKey)

            bValidClaimType = nClaimTypeCK > 0
            AssertRule("Invalid claim type selected for claim.", Not bValidClaimType, False, False, "A valid claim type must be selected for each claim.  Please select a valid claim type from the Claim Type drop down list." & ClaimInformation, sClaimKey)

            bValidFundSrc = _oFundPrograms.IsValidFundSrcByKey(nFundProgramKey)
            AssertRule("Invalid fund source on Claim.", Not bValidFundSrc, False, False, "A valid funding source must be selected for each claim.  Please select a valid funding source from the Funding Source drop down list." & ClaimInformation, sClaimKey)


            'a regular heating claim on an app that has a summer fill claim in the previous year (based on SSN)
            bSummerFillConflict = nClaimTypeCK = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeHeatingFuel) And nFundProgramKey = _oFundPrograms.KeyByInternalID(fiscal.FundPrograms.CommonInternalIDs.Regular) And nPreviousSummerFillAmount > 0 And nClaimAmount > 200
            ' Both summer-fill conflict rules are skipped while the status is EAPStatusOnHold.
            ' Example: a previous summer fill of 75 and a regular heating fuel claim of 250 give
            ' True; a claim of exactly 200 does not, because the test is > 200.
            If Not (nExistingEAPAPPStatus = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.EAPStatusOnHold)) Then
                AssertRule("Invalid claim amount on Claim.", bSummerFillConflict, True, False, "You have entered a regular heating claim, and this client has a summer fill claim (based on SSN) for last year.  This client is not eligible for regular heating this year." & ClaimInformation, sClaimKey)
            End If
            'an emergency regular heating claim on an app that has a summer fill claim in the previous year (based on SSN)
            bSummerFillConflict = nClaimTypeCK = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeHeatingFuel) And nFundProgramKey = _oFundPrograms.KeyByInternalID(fiscal.FundPrograms.CommonInternalIDs.EmergencyRegular) And nPreviousSummerFillAmount > 0 And nClaimAmount > 200

            If Not (nExistingEAPAPPStatus = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.EAPStatusOnHold)) Then
                AssertRule("Invalid claim amount on Claim.", bSummerFillConflict, True, False, "You have entered an emergency regular heating claim, and this client has a summer fill claim (based on SSN) for last year.  This client is not eligible for regular heating this year." & ClaimInformation, sClaimKey)
            End If

            ' BudgetBilling comes from the application row, so it is the same for every claim in
            ' the loop; a null reads as False.
            Dim BudgetBilling As Boolean = False
            If Not IsDBNull(oApp("BudgetBilling")) Then

                BudgetBilling = CBool(oApp("BudgetBilling"))
            End If
            ' bCrisisFund compares the claim's fund key with the key _oCodes returns for internal
            ' ID 2.
            bCrisisFund = _oCodes.KeyByInternalID(2) = nFundProgramKey 'crisis

            ' True for such a claim on a budget-billing application in program years after 2013
            ' whose ClaimStatusCK is not the disconnect code. The key argument is empty, so the
            ' result is not tied to the claim's UniqueKey.
            AssertRule("Invalid Crisis claim while not marked in 'Disconnect' status", (bCrisisFund AndAlso BudgetBilling AndAlso nProgramYear > 2013) AndAlso oClaimRow("ClaimStatusCK") <> _oCodes.KeyByInternalID(Codes.CommonInternalIDs.ClaimDisconnect), True, False, "A Crisis claim cannot be made on a budget billing account unless it is in disconnect status", "")


            'Summer claims may be made by Administrators only
            Select Case nProgramYear
                ' Summer window by program year: months 7 to 9 in 2014, months 6 to 9 otherwise. A
                ' claim whose calendar year plus one equals the program year is not summer-only.
                ' For program year 2015, a claim in month 7 of 2014 gives 2014 + 1 = 2015 and
                ' passes; a regular-fund claim in month 7 of 2015 is flagged.
                Case 2014
                    bSummerOnlyClaim = Month(ClaimDate) >= 7 AndAlso Month(ClaimDate) <= 9 AndAlso Not nProgramYear = Year(ClaimDate) + 1 AndAlso (nFundProgramKey = _oFundPrograms.KeyByInternalID(fiscal.FundPrograms.CommonInternalIDs.Regular) OrElse nFundProgramKey = _oFundPrograms.KeyByInternalID(fiscal.FundPrograms.CommonInternalIDs.Crisis))
                Case 2013
                    bSummerOnlyClaim = Month(ClaimDate) >= 6 AndAlso Month(ClaimDate) <= 9 AndAlso Not nProgramYear = Year(ClaimDate) + 1 AndAlso (nFundProgramKey = _oFundPrograms.KeyByInternalID(fiscal.FundPrograms.CommonInternalIDs.Regular) OrElse nFundProgramKey = _oFundPrograms.KeyByInternalID(fiscal.FundPrograms.CommonInternalIDs.Crisis))
                Case Else
                    ' Outside 2013 and 2014 the funds that trigger the summer rule also include
                    ' emergency regular and emergency crisis.
                    bSummerOnlyClaim = Month(ClaimDate) >= 6 AndAlso Month(ClaimDate) <= 9 AndAlso Not nProgramYear = Year(ClaimDate) + 1 AndAlso (nFundProgramKey = _oFundPrograms.KeyByInternalID(fiscal.FundPrograms.CommonInternalIDs.Regular) OrElse nFundProgramKey = _oFundPrograms.KeyByInternalID(fiscal.FundPrograms.CommonInternalIDs.Crisis) OrElse nFundProgramKey = _oFundPrograms.KeyByInternalID(fiscal.FundPrograms.CommonInternalIDs.EmergencyRegular) OrElse nFundProgramKey = _oFundPrograms.KeyByInternalID(fiscal.FundPrograms.CommonInternalIDs.EmergencyCrisis))
            End Select

            ' Super users, supervisors and holders of the REOC role skip the summer-only assert
            ' entirely.
            If Not oUser.IsSuperUser And Not oUser.IsSupervisor And Not oUser.IsInRole("REOC") Then
                AssertRule("Invalid claim type on Claim.", bSummerOnlyClaim, True, False, "The application date for this client is after June 1, so the client is only eligible for summer claims (summer cool and summer fill)." & ClaimInformation, sClaimKey)
            End If

            'The account number cannot contain a comma, the account numbers are joined into a CSV string
            bInvalidAccountNmbr = AccountNmbr.IndexOf(",") > -1
            ' SummerFillAccount joins claim account numbers with commas, so a comma inside one
            ' number would split it into two for the server lookup.
            AssertRule("Invalid account number on claim.", bInvalidAccountNmbr, True, False, "The account number for this claim is invalid.  The account number cannot contain a comma." & ClaimInformation, sClaimKey)

            'Keep track of the total claim amounts and the total crisis claim amount
            Select Case nProgramYear
                ' nClaimTotalRegularNet sums electric and heating fuel claims on regular or crisis
                ' funds, plus the emergency funds outside 2013 and 2014; after the loop it is
                ' compared with the combined crisis and regular benefit.
                Case 2013, 2014
                    If (nClaimTypeCK = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeElectric) Or nClaimTypeCK = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeHeatingFuel)) And (nFundProgramKey = _oFundPrograms.KeyByInternalID(fiscal.FundPrograms.CommonInternalIDs.Regular) Or nFundProgramKey = _oFundPrograms.KeyByInternalID(fiscal.FundPrograms.CommonInternalIDs.Crisis)) Then
                        nClaimTotalRegularNet += nClaimAmount
                    End If

                Case Else
                    If (nClaimTypeCK = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeElectric) Or nClaimTypeCK = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeHeatingFuel)) And (nFundProgramKey = _oFundPrograms.KeyByInternalID(fiscal.FundPrograms.CommonInternalIDs.Regular) Or nFundProgramKey = _oFundPrograms.KeyByInternalID(fiscal.FundPrograms.CommonInternalIDs.EmergencyRegular) Or nFundProgramKey = _oFundPrograms.KeyByInternalID(fiscal.FundPrograms.CommonInternalIDs.Crisis) Or nFundProgramKey = _oFundPrograms.KeyByInternalID(fiscal.FundPrograms.CommonInternalIDs.EmergencyCrisis)) Then
                        nClaimTotalRegularNet += nClaimAmount
                    End If

            End Select
            ' Crisis-only and regular-only totals are kept apart for the separate per-budget
            ' limits checked after the loop.
            If nFundProgramKey = _oFundPrograms.KeyByInternalID(fiscal.FundPrograms.CommonInternalIDs.Crisis) Then
                nClaimTotalCrisis += nClaimAmount
            End If


            If nFundProgramKey = _oFundPrograms.KeyByInternalID(fiscal.FundPrograms.CommonInternalIDs.Regular) Then
                nClaimTotalRegular += nClaimAmount
            End If

            ' These flags feed the heat-without-electric and previous air-conditioner checks after
            ' the loop; the electric flag needs a claim of at least 50, so an electric claim of 40
            ' leaves it False.
            If (nClaimTypeCK = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeHeatingFuel)) Then
                bHeatClaim = True
            End If


            'an electric claim of at least $50
            If nClaimTypeCK = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeElectric) And nClaimAmount >= 50 Then
                bElectricClaim = True
            End If


            If (nClaimTypeCK = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeAirCon)) Then
                bACClaim = True
            End If

            'collect the claim account numbers to search for previous summer fills
            If Not AccountNmbr = "" And AccountNmbr.IndexOf(",") <= -1 Then
                ' Example: accounts " A1 " and "B2" build "A1,B2,", and the trailing comma is
                ' removed after the loop.
                SummerFillAccount &= AccountNmbr.Trim() & ","
            End If

            ' A zero-dollar claim is flagged per claim only on an approved application; a claim of
            ' 0 under any other status is not.
            Dim bZeroClaim As Boolean = False
            If nExistingEAPAPPStatus = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusApproved) And nClaimAmount = 0 Then
                bZeroClaim = True
            End If
            AssertRule("Zero dollar claim on Approved application.", bZeroClaim, False, True, "This approved application contains a claim of zero dollars, this claim will appear on the Moratorium and no benefit will be granted.", sClaimKey)

        Next
        ' Any fund or fund-vendor pair whose claims net below zero sets the flag; one negative
        ' claim offset by a larger positive claim on the same fund and vendor does not.
        NegativeClaimEncountered = False
        'for each funding source, summarize the amounts used for that source. If the total is below 0, then deny the may_save_flag
        For Each oFundTotal In dictFundTotals
            If oFundTotal.Value < 0 Then
                NegativeClaimEncountered = True
            End If

        Next
        'for each funding source and vendor, summarize the amounts used. If the total is below 0, then deny the may_save_flag
        For Each oFundVendorTotal In dictFundVendorTotals
            If oFundVendorTotal.Value < 0 Then
                NegativeClaimEncountered = True

            End If

        Next
        ' The fourth argument is True only for supervisors, super users and holders of
        ' ApplicationsClaimsMaxBenefitOverride.
        AssertRule("Negative claim introduces a negative net amount.", NegativeClaimEncountered, True, oUser.IsSupervisor Or oUser.IsSuperUser Or oUser.CanDoThis(RIAAIdentity.RIAAFunctions.ApplicationsClaimsMaxBenefitOverride), "Negative claim introduces a negative net amount.", "")
        If SummerFillAccount.Length > 0 Then
            SummerFillAccount = SummerFillAccount.Remove(SummerFillAccount.Length - 1, 1)
        End If

        ' Example with a crisis benefit of 200 and a regular benefit of 400: counted claims of 650
        ' exceed 600 and break the total rule; claims of 550 pass it but leave 50 undistributed,
        ' which breaks the distribution rule below on an approved application.
        bTotalExceeded = (nClaimTotalRegularNet > (nCrisisBudget + nRegularBudget))
        AssertRule("Invalid total claim amount.", bTotalExceeded, True, False, "The total claim amounts for Heating Fuel & Electricity exceed the combined EAP/Crisis Benefit amount (from the Matrix page).", "")

        ' Only Crisis-fund claims count toward this limit; emergency crisis claims do not.
        bCrisisExceeded = (nClaimTotalCrisis > (nCrisisBudget))
        AssertRule("Invalid total Crisis claim amount.", bCrisisExceeded, True, False, "The total claim amounts funded from CRISIS claims do not exceed the entered amount of Crisis dollars (from the Matrix page).", "")


        ' Only Regular-fund claims count, so emergency regular claims are outside this limit.
        bRegularExceeded = nClaimTotalRegular > (nRegularBudget)
        AssertRule("Invalid total Regular claim amount.", bRegularExceeded, True, False, "The total claim amounts funded from REGULAR EAP exceed the standard benefit amount (from the Matrix page).", "")

        'a heating fuel claim should come with an electric claim
        bHeatWithoutElectric = bHeatClaim And Not (nExistingEAPAPPStatus = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.EAPStatusOnHold)) And Not bElectricClaim AndAlso Not oApp("ElectricIncluded")
        ' True for a heating fuel claim with no electric claim of at least 50, unless the status
        ' is on hold or ElectricIncluded is set on the application; AndAlso skips the
        ' ElectricIncluded test once the earlier terms are False.
        AssertRule("Heating Fuel claim without Electric Claim", bHeatWithoutElectric, True, True, "If a claim is made for Heating Fuel there should also be an Electric claim for at least $" & oUser.ProgramElectricAdder.ToString & ".", "")

        ' bNotDistributed compares the same net total with the same combined benefit as
        ' bTotalExceeded, so at most one of the two is True.
        bNotDistributed = (nClaimTotalRegularNet < (nRegularBudget + nCrisisBudget))

        bEAPApproved = nExistingEAPAPPStatus = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusApproved)
        AssertRule("Total EAP Benefit not distributed", bEAPApproved And bNotDistributed, True, True, "The total EAP Benefit amount has not been distributed among the entered claim amounts for Heating Fuel & Electricity.", "")

        'Check for Previous Air Conditioner claim
        If bACClaim Then
            ' The lookup runs only when this application has an air-conditioner claim;
            ' Date.MinValue from the server means none was found and leaves the rule unbroken.
            PreviousACDate = _oMyValidationServer.GetPreviousAirConditioner(_nAgencyKey, _nApplicationKey, sHOHSSN)
            If PreviousACDate <> Date.MinValue Then
                AirConditioner = True
                PreviousAirConditionDate = PreviousACDate.ToShortDateString
            End If
        End If
        AssertRule("Previous Application has Air Conditioner.", AirConditioner, True, True, "This person recieved and air conditioner on " & PreviousAirConditionDate & ".", "")


        If SummerFillAccount <> "" Then
            ' The reply is text listing the matching heads of household; any non-empty reply
            ' breaks the duplicate-account rule and is appended to its message.
            PreviousClaimAccntNmbr = _oMyValidationServer.GetPreviousClaimAccountNmbr(_nAgencyKey, _nApplicationKey, ApplicationDate, SummerFillAccount, nProgramYear)
            If PreviousClaimAccntNmbr <> "" Then
                AccountRuleBroken = True
            End If
        End If

        AssertRule("Duplication Claim Account Numbers found on different Applications.", AccountRuleBroken, True, True, "This application has claims with account numbers that match the account numbers on different applications within the current fiscal year. The following is a list of head of households that contain the matching account numbers: " & PreviousClaimAccntNmbr, "")

        ' Sums crisis and emergency-crisis claims by fund key. CDec runs on ClaimAmount directly,
        ' so this query expects no null amounts among all claim rows.
        nClaimTotalElectricNet = (From claimrow As DataRow In _oApplicationData.Tables("Claims").Rows _
                                  Where claimrow("EAPFPKey") = _oFundPrograms.KeyByInternalID(fiscal.FundPrograms.CommonInternalIDs.EmergencyCrisis) Or claimrow("EAPFPKey") = _oFundPrograms.KeyByInternalID(fiscal.FundPrograms.CommonInternalIDs.Crisis) _
                                  Select CDec(claimrow("ClaimAmount"))).Sum()

        ' The fourth argument is True for super users, supervisors and the REOC role, the same
        ' group that skips the summer-only rule.
        AssertRule(RULE_DENIAL_WITH_AMOUNT_AND_LIHEAP, nClaimTotalElectricNet > 0 AndAlso (((Not IsDBNull(oApp("EVClaimDenialKey"))) AndAlso oApp("EVClaimDenialKey") = 411) OrElse ((Not IsDBNull(oApp("HVClaimDenialKey"))) AndAlso oApp("HVClaimDenialKey") = 411)), True, IIf(oUser.IsSuperUser OrElse oUser.IsSupervisor OrElse oUser.IsInRole("REOC"), True, False), RULE_DENIAL_WITH_AMOUNT_AND_LIHEAP, "")
    End Sub

    ''' <summary>
    ''' Only the Indiana license recomputes the points matrix. EvvaRex and any other license skip
    ''' the server-side matrix check.
    ''' </summary>
    Public Sub ValidateMatrixCalcs()
        Select Case oUser.UserLicense
            Case "Indiana"
                ValidateCalcPointsMatrix()
            Case "EvvaRex"
        End Select
    End Sub

    ''' <summary>
    ''' Recomputes matrix points and the regular benefit, and asserts a mismatch when either differs
    ''' from MatrixPoints or BenefitRegular on the application row. Each matrix row for the program
    ''' year adds its points when the household meets that row's condition; the benefit is points
    ''' times MatrixAmountPer plus the adders, adjusted for subsidy, included utilities, prior
    ''' summer fill and dated rules. Not-applying and denied applications are skipped; households
    ''' outside the eligibility gate get 0 points and 0 benefit.
    ''' </summary>
    Private Sub ValidateCalcPointsMatrix()

        Dim nApplicationDate As DateTime

        Dim nPoints As Integer = 0
        Dim bPW As Boolean = False
        Dim oMember As DataRow = Nothing
        Dim nNewBenefit As Double = 0.0
        Dim nOldBenefit As Double = 0.0

        Dim dt As DataTable = Nothing
        Dim drv As DataView
        Dim oAppRow As DataRow = Nothing

        Dim oAppMatrix As New SupportingData.Matrix
        Dim oAgency As New SupportingData.Agencies
        Dim nAnnualIncome As Decimal
        Dim oReferral As New Referrals

        Dim bUseEarnedIncome As Boolean
        Dim nGuideline As Decimal
        Dim dWinterStart As Date
        Dim dWinterEnd As Date

        Dim nPoint1 As Integer
        Dim amrow As DataRow = Nothing

        Try
            oAppRow = _oApplicationData.Tables("Application").Rows(0)
            nApplicationDate = CDate(oAppRow("dteApplication"))
            oAgency.LoadExisting(CInt(oAppRow("AgencyKey")))
            oReferral.LoadExisting(CInt(oAppRow("ApplicationKey")), 0)
            oAppMatrix.LoadExisting()
            dt = oAppMatrix.ObjectData
            ' nGuideline is income as a percentage of the poverty guideline from GetIncomeLevel;
            ' nAnnualIncome is the sum of member incomes.
            nGuideline = GetIncomeLevel()
            nAnnualIncome = AnnualIncome() 'gets a total of all annual income

            ' This early exit sits inside Try, so the Finally block still disposes the matrix
            ' objects.
            If oAppRow("EAPApplicationStatus") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusNotApplyingFor) Or oAppRow("EAPApplicationStatus") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusDenied) Then
                Exit Sub
            End If

            If Not IsDBNull(oAppRow("UseEarnedIncome")) Then
                bUseEarnedIncome = CBool(oAppRow("UseEarnedIncome"))
            End If

            'determine if any member has a selected earned income type
            For Each oMember In _oApplicationData.Tables("Members").Rows
                ' bPW becomes True when any member has an employment-earnings or self-employment
                ' income type selected. Exit For leaves only the inner loop; the outer loop keeps
                ' going but never resets the flag.
                drv = New DataView(_oApplicationData.Tables("IncomeTypes"))
                drv.RowFilter = "AppMemberKey = " & CStr(oMember("AppMemberKey"))
                If drv.Count > 0 Then
                    Dim i As Integer
                    For i = 0 To drv.Count - 1
                        If (drv.Item(i).Row("CodeKey") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.IncomeEmploymentEarnings) And drv.Item(i).Row("IsSelected") = True) Or (drv.Item(i).Row("CodeKey") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.IncomeSelfEmployment) And drv.Item(i).Row("IsSelected") = True) Then
                            bPW = True : Exit For
                        End If
                    Next
                End If

            Next


            Dim amrows As DataRow()
            ' From program year 2009 on, matrix rows are chosen by EAPProgramYear; earlier years
            ' use rows whose EAPProgramYear is null.
            If oAppRow("ProgramYear") >= 2009 Then
                amrows = dt.Select("EAPProgramYear=" & oAppRow("ProgramYear").ToString)
            Else
                amrows = dt.Select("EAPProgramYear Is Null")
            End If

            For Each amrow In amrows
                'For each row in the matrix table
                nPoint1 = 0

                ' Eligibility gate, repeated before the benefit section: income at or below 150%
                ' of guideline, not denied, not shelter ownership, and not both heat and electric
                ' included unless the program year is before 2011. Rows met while the gate fails
                ' add nothing.
                If nGuideline <= 150 And oAppRow("EAPApplicationStatus") <> _oCodes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusDenied) And oAppRow("OwnershipCK") <> _oCodes.KeyByInternalID(Codes.CommonInternalIDs.OwnershipShelter) And (Not (oAppRow("HeatIncluded") = True And oAppRow("ElectricIncluded") = True) Or oAppRow("ProgramYear") < 2011) Then
                    Select Case CInt(amrow("MatrixInternalId"))
                        ' Income points by band; later assignments override earlier ones. From
                        ' 2012: up to 50 gives 6, up to 100 gives 4, up to 150 gives 2. For 2010
                        ' and 2011: 6, 5, 4, 3, 2 across the 25-point bands up to 150. Earlier
                        ' years give 5, 4, 3, 2 up to 125, and 1 or 2 above 125 depending on the
                        ' date. Example: 80% scores 4 in 2013 and 2011, 3 in 2008.
                        Case 1
                            'Set Points for Gross Income
                            If nGuideline > 125 Then nPoint1 = 0
                            If nGuideline <= 150 And nGuideline > 125 And oAppRow("SpecialReview") And nApplicationDate >= #11/1/2002# And nApplicationDate < #10/1/2005# Then
                                nPoint1 = 2
                            End If
                            If nGuideline <= 150 And nGuideline > 125 And nApplicationDate >= #10/1/2006# Then
                                nPoint1 = 1
                            End If
                            If nGuideline > 100 And nGuideline <= 125 Then
                                nPoint1 = 2
                            ElseIf nGuideline > 75 And nGuideline <= 100 Then
                                nPoint1 = 3
                            ElseIf nGuideline > 50 And nGuideline <= 75 Then
                                nPoint1 = 4
                            ElseIf nGuideline >= 0 And nGuideline <= 50 Then
                                nPoint1 = 5
                            End If

                            If oAppRow("ProgramYear") = 2010 OrElse oAppRow("ProgramYear") = 2011 Then
                                If nGuideline > 125 And nGuideline <= 150 Then
                                    nPoint1 = 2
                                ElseIf nGuideline > 100 And nGuideline <= 125 Then
                                    nPoint1 = 3
                                ElseIf nGuideline > 75 And nGuideline <= 100 Then
                                    nPoint1 = 4
                                ElseIf nGuideline > 50 And nGuideline <= 75 Then
                                    nPoint1 = 5
                                ElseIf nGuideline >= 0 And nGuideline <= 50 Then
                                    nPoint1 = 6
                                End If

                            End If

                            If oAppRow("ProgramYear") >= 2012 Then
                                If nGuideline <= 50 Then
                                    nPoint1 = 6
                                ElseIf nGuideline <= 100 Then
                                    nPoint1 = 4
                                ElseIf nGuideline <= 150 Then
                                    nPoint1 = 2
                                Else
                                    nPoint1 = 0
                                End If
                            End If

                        ' Employed-income points need income above zero, an earned income type on
                        ' some member, and UseEarnedIncome not set; case 3 takes the other cases
                        ' where income is above zero.
                        Case 2 ' Annual Employed Income
                            If nAnnualIncome > 0 And bPW And Not bUseEarnedIncome Then
                                nPoint1 = amrow("PointValue")
                            End If
                        Case 3 'social assistance 
                            If nAnnualIncome > 0 And Not bPW Then
                                nPoint1 = amrow("PointValue")
                            ElseIf nAnnualIncome > 0 And bPW And bUseEarnedIncome Then
                                nPoint1 = amrow("PointValue")
                            End If

                        ' Matrix row 15 adds its points to every household that passes the gate.
                        Case 15
                            nPoint1 = amrow("PointValue")

                        ' Rows 4 to 6 each match their own dwelling codes, so at most one of them
                        ' scores for a given DwellingCK.
                        Case 4
                            If oAppRow("DwellingCK") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.DwellingTypeMobileHome) OrElse oAppRow("DwellingCK") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.DwellingTypeCamperRV) Then nPoint1 = amrow("PointValue")
                        Case 5
                            If oAppRow("DwellingCK") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.DwellingTypeSiteBuiltSingle) Then nPoint1 = amrow("PointValue")
                        Case 6
                            If oAppRow("DwellingCK") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.DwellingTypeSiteBuiltMultiUnit) Then nPoint1 = amrow("PointValue")

                        ' Rows 7 to 9 split on Subsidized and HeatIncluded: not subsidized,
                        ' subsidized without heat included, and subsidized with heat included.
                        Case 7
                            If Not oAppRow("Subsidized") Then nPoint1 = amrow("PointValue")
                        Case 8
                            If oAppRow("Subsidized") And Not oAppRow("HeatIncluded") Then nPoint1 = amrow("PointValue")
                        Case 9
                            If oAppRow("Subsidized") And oAppRow("HeatIncluded") Then nPoint1 = amrow("PointValue")
                        ' Reads the counts from the constructor, so one disabled member, anyone 60
                        ' or older, or a child of 5 or younger scores this row once.
                        Case 10
                            'disabled, elderly or young children in the household
                            If _nCountDisabled > 0 Or _nCountElderly > 0 Or _nCount0_5 > 0 Then nPoint1 = amrow("PointValue")
                        ' Rows 11 to 13 score by heating fuel when heat is not included:
                        ' deliverable fuels in row 11, electric in 12, natural gas in 13; row 14
                        ' scores when heat is included.
                        Case 11
                            If Not oAppRow("HeatIncluded") And (oAppRow("HeatFuelCK") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeKerosene) Or oAppRow("HeatFuelCK") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeLPGas) Or oAppRow("HeatFuelCK") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeOil) Or oAppRow("HeatFuelCK") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeWood) Or _
                           oAppRow("HeatFuelCK") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeCoal) Or oAppRow("HeatFuelCK") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeCornPellets)) Then nPoint1 = amrow("PointValue")
                        Case 12 'heat not included and electric is the heat fuel
                            If Not oAppRow("HeatIncluded") And oAppRow("HeatFuelCK") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeElectric) Then nPoint1 = amrow("PointValue")
                        Case 13
                            If Not oAppRow("HeatIncluded") And oAppRow("HeatFuelCK") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeNaturalGas) Then nPoint1 = amrow("PointValue")
                        Case 14
                            If oAppRow("HeatIncluded") Then nPoint1 = amrow("PointValue")
                    End Select
                    ' nPoint1 is reset for each matrix row, so a row contributes at most its own
                    ' value.
                    nPoints += nPoint1
                End If
            Next

            'This skips the benefit amount section of the calculator for Full Cash Assistance
            If nGuideline <= 150 And oAppRow("EAPApplicationStatus") <> _oCodes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusDenied) And oAppRow("OwnershipCK") <> _oCodes.KeyByInternalID(Codes.CommonInternalIDs.OwnershipShelter) And (Not (oAppRow("HeatIncluded") = True And oAppRow("ElectricIncluded") = True) Or oAppRow("ProgramYear") < 2011) Then
                ' Points on the matrix are stored in MatrixAmountPer.
                nNewBenefit = IIf(oAppRow("ProgramYear") >= 2009 AndAlso oAppRow("HeatIncluded"), 0, nPoints * oAppRow("MatrixAmountPer")) + oAppRow("MatrixAdder") + oAppRow("ElectricAdder")

                'Special case to calculate the heat benefit on subsidized households
                If oAppRow("Subsidized") And oAppRow("HeatIncluded") And nApplicationDate >= #11/1/1999# Then
                    ' The benefit starts as points times MatrixAmountPer plus MatrixAdder and
                    ' ElectricAdder, with no points part from 2009 for heat-included households.
                    ' Example: 10 points at 20, adder 0 and electric adder 50 give 250. A
                    ' subsidized heat-included household is then held to 50 before 2009, or 100
                    ' from 2009 on.
                    If oAppRow("ProgramYear") < 2009 And nNewBenefit > 50.0 Then
                        nNewBenefit = 50.0
                    ElseIf nNewBenefit > 100.0 Then
                        nNewBenefit = 100.0
                    End If
                End If

                ' After that cap, subsidized households with both heat and electric included fall
                ' to 0, and subsidized households with only electric included lose the
                ' ElectricAdder.
                If oAppRow("Subsidized") And oAppRow("HeatIncluded") And oAppRow("ElectricIncluded") And nApplicationDate >= #10/1/2006# Then
                    nNewBenefit = 0
                End If
                'Remove the electric adder for Subsidized households with electric included
                If oAppRow("Subsidized") And Not oAppRow("HeatIncluded") And oAppRow("ElectricIncluded") And nApplicationDate >= #10/1/2006# Then
                    nNewBenefit = nNewBenefit - oAppRow("ElectricAdder")
                End If

                ' PreviousSummerFill is read from the application row here, not from the server
                ' lookup ValidateClaims uses.
                If nApplicationDate >= #11/1/2000# Then
                    nOldBenefit = oAppRow("PreviousSummerFill")
                End If

                'Special case if they got a summer fill
                If nOldBenefit > 0.0 And nNewBenefit > 0.0 Then
                    ' A positive benefit after a summer fill is replaced outright: 50 before 2009,
                    ' 100 in 2009 and 2010, and from 2011 the ElectricAdder alone, or 0 when
                    ' electric is included.
                    If oAppRow("ProgramYear") < 2009 Then
                        nNewBenefit = 50.0
                    ElseIf oAppRow("ProgramYear") >= 2011 Then
                        nNewBenefit = IIf(oAppRow("ElectricIncluded"), 0, oAppRow("ElectricAdder"))
                    Else
                        nNewBenefit = 100.0
                    End If
                End If

                If nApplicationDate >= #11/1/2001# And nApplicationDate < #6/1/2001# Then
                    nNewBenefit = Math.Round(nNewBenefit * 1.1, 0)
                End If

                If nApplicationDate >= #10/1/2001# And nApplicationDate < #6/1/2001# Then

                    If oAppRow("HeatFuelCK") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeKerosene) Or oAppRow("HeatFuelCK") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeLPGas) Or oAppRow("HeatFuelCK") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeOil) Or oAppRow("HeatFuelCK") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeCoal) Then
                        nNewBenefit = nNewBenefit + 200.0
                    ElseIf Not (oAppRow("Subsidized") And oAppRow("HeatIncluded")) And (oAppRow("HeatFuelCK") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeNaturalGas) Or oAppRow("HeatFuelCK") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeElectric)) Then
                        Select Case nPoints
                            Case 13, 14
                                nNewBenefit = nNewBenefit + 150.0
                            Case 15, 16
                                nNewBenefit = nNewBenefit + 175.0
                            Case Is > 16
                                nNewBenefit = nNewBenefit + 200.0
                        End Select
                    End If

                End If

                ' For applications from 10/1/2002 up to 6/1/2003 with more than 14 points and not
                ' subsidized with heat included, deliverable fuels add 200 and natural gas or
                ' electric heat add 165.
                If nApplicationDate >= #10/1/2002# And nApplicationDate < #6/1/2003# And (nPoints > 14 And Not (oAppRow("Subsidized") And oAppRow("HeatIncluded"))) Then
                    If oAppRow("HeatFuelCK") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeKerosene) Or oAppRow("HeatFuelCK") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeLPGas) Or oAppRow("HeatFuelCK") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeOil) Or oAppRow("HeatFuelCK") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeCoal) Then
                        nNewBenefit = nNewBenefit + 200.0
                    ElseIf oAppRow("HeatFuelCK") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeNaturalGas) Or oAppRow("HeatFuelCK") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeElectric) Then
                        nNewBenefit = nNewBenefit + 165.0
                    End If
                End If

                'Winter period of the application
                If nApplicationDate.Month >= 10 Then
                    dWinterStart = New Date(nApplicationDate.Year, 10, 1)
                    dWinterEnd = New Date(nApplicationDate.Year + 1, 5, 31)
                Else
                    dWinterStart = New Date(nApplicationDate.Year - 1, 10, 1)
                    dWinterEnd = New Date(nApplicationDate.Year, 5, 31)
                End If

                'Summer
                If oAppRow("ProgramYear") = Year(nApplicationDate) AndAlso (Month(nApplicationDate) >= 6 And Month(nApplicationDate) <= 9) Then
                    If oAppRow("ProgramYear") = Year(nApplicationDate) AndAlso (Month(nApplicationDate) >= 6 And Month(nApplicationDate) <= 9) Then
                    Else
                        nNewBenefit = 0.0
                    End If
                End If

            Else 'default values
                ' Outside the gate both results are zero, so the row's stored points and benefit
                ' must be zero as well to stay clear of the mismatch rule.
                nPoints = 0 : nNewBenefit = 0.0
            End If

            ' The comparison is exact, so a client benefit that differs only by rounding still
            ' raises the mismatch; the message reports the server's values.
            If nPoints <> oAppRow("MatrixPoints") Or nNewBenefit <> oAppRow("BenefitRegular") Then
                AssertRule("Matrix Points/EAP Regular Benefit don't match.", True, True, True, "The Matrix Points or the EAP Regular Benefit calculated on the server is different than the EAP Benefit calculated on the client." & vbCrLf & vbCrLf & "The server calculated the following: " & vbCrLf & "Matrix Points: " & nPoints.ToString & vbCrLf & "EAP Regular Benefit: $" & nNewBenefit.ToString, "")
            End If
        Finally
            If oMember IsNot Nothing Then
                oMember = Nothing
            End If

            If amrow IsNot Nothing Then
                amrow = Nothing
            End If

            ' Disposes the matrix lookup and its table whether the method exits early, completes
            ' or throws.
            If oAppMatrix IsNot Nothing Then
                oAppMatrix.Dispose()
                oAppMatrix = Nothing
            End If

            If dt IsNot Nothing Then
                dt.Dispose()
                dt = Nothing
            End If
        End Try

    End Sub


    ''' <summary>
    ''' Reads the regular benefit from the fuel matrix instead of scoring points: the first row for
    ''' the program year (2009 for years up to 2009), the heating fuel, a member-count range holding
    ''' the household size and an income range holding the annual income supplies BenefitAmount.
    ''' With no matching row the benefit is 0. A difference from BenefitRegular is asserted as a
    ''' mismatch.
    ''' </summary>
    Private Sub ValidateCalcFuelMatrix()

        Dim nApplicationDate As DateTime
        Dim oMember As DataRow = Nothing
        Dim nNewBenefit As Double = 0.0

        Dim dt As DataTable = Nothing

        Dim oFuelMatrix As New SupportingData.FuelMatrix
        Dim oAgency As New SupportingData.Agencies
        Dim nIncomeLevel As Decimal
        Dim nAnnualIncome As Decimal
        Dim nHouseholdMemberCount As Integer = 0
        Dim oReferral As New Referrals

        Dim oFP1 As DataRow = Nothing

        Dim Rows() As DataRow = Nothing

        Dim oAppRow As DataRow = Nothing
        Dim sFilter As String = ""

        Dim cRow As DataRow = Nothing

        Try
            oAppRow = _oApplicationData.Tables("Application").Rows(0)
            nApplicationDate = CDate(oAppRow("dteApplication"))
            oAgency.LoadExisting(CInt(oAppRow("AgencyKey")))
            oReferral.LoadExisting(CInt(oAppRow("ApplicationKey")), 0)
            oFuelMatrix.LoadExisting()
            dt = oFuelMatrix.ObjectData
            nIncomeLevel = GetIncomeLevel()
            nAnnualIncome = AnnualIncome() 'gets a total of all annual income
            nHouseholdMemberCount = GetMemberCount()

            If oAppRow("EAPApplicationStatus") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusNotApplyingFor) Or oAppRow("EAPApplicationStatus") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusDenied) Then
                Exit Sub
            End If

            If oAppRow("ProgramYear") > 2009 Then
                sFilter = "EAPProgramYear=" & oAppRow("ProgramYear").ToString
            Else
                sFilter = "EAPProgramYear=2009"
            End If

            ' Example filter for program year 2012, fuel key 5, three members and income 14250:
            ' "EAPProgramYear=2012 AND HeatFuelCK=5 AND MinimumMembers<=3 AND MaximumMembers>=3
            ' AND MinimumIncome<=14250 AND MaximumIncome>=14250".
            sFilter &= " AND HeatFuelCK=" & oAppRow("HeatFuelCK").ToString
            sFilter &= " AND MinimumMembers<=" & nHouseholdMemberCount.ToString
            sFilter &= " AND MaximumMembers>=" & nHouseholdMemberCount.ToString

            sFilter &= " AND MinimumIncome<=" & nAnnualIncome.ToString
            sFilter &= " AND MaximumIncome>=" & nAnnualIncome.ToString

            Rows = oFuelMatrix.ObjectData.Select(sFilter)

            ' Only the first selected row is used; Exit For stops after it.
            For Each cRow In Rows
                nNewBenefit = CDbl(cRow("BenefitAmount"))
                Exit For
            Next

            If oAppRow("BenefitRegular") <> nNewBenefit Then
                AssertRule("EAP Regular Benefit don't match.", True, True, True, "The EAP Regular Benefit calculated on the server is different than the EAP Benefit calculated on the client." & vbCrLf & vbCrLf & "The server calculated the following: " & vbCrLf & "EAP Regular Benefit: $" & nNewBenefit.ToString, "")
            End If
        Finally
            If oMember IsNot Nothing Then
                oMember = Nothing
            End If

            If oFP1 IsNot Nothing Then
                oFP1 = Nothing
            End If

            If oFuelMatrix IsNot Nothing Then
                oFuelMatrix.Dispose()
                oFuelMatrix = Nothing
            End If

            If dt IsNot Nothing Then
                dt.Dispose()
                dt = Nothing
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Runs the checks that read row 0 of Application, plus the matrix recomputation, before any
    ''' member or claim check. None of them writes to the application row, so their order here
    ''' affects only the order of AssertRule calls.
    ''' </summary>
    Private Sub ValidateApplicationData()
        Dim arow As DataRow = _oApplicationData.Tables("Application").Rows(0)
        AddressChanged(arow)
        CountyChanged(arow)
        StatusChanged(arow)
        ValidateDwellingType(arow)
        ValidatePrimaryHeatSource(arow)
        ValidateCrisisAmount(arow)
        ValidateMatrixCalcs()
        ValidateSubsidized(arow)
        ValidateElecIncl(arow)
        ValidateHeatIncl(arow)
        ValidateZeroIncome(arow)
        ValidateInoperableHeatSource()
        ValidateCFLChk(arow)
        ValidateNotifications(arow)
    End Sub

    ''' <summary>
    ''' Finds other applications whose HOH shares the house number, street line and city via
    ''' GetHOHByAddress, and keys the result to this application's HOH through GetHOHUniqueKey,
    ''' which is empty when no member is flagged as HOH. A missing house number, street or city
    ''' leaves without any assert.
    ''' </summary>
    Private Sub AddressChanged(ByRef oRow As DataRow)
        Dim nCount2 As Integer = 0
        Dim dt As DataTable
        Dim oCheckParams(0) As Object

        Dim nCount As Integer = 0
        Dim BrokenRuleString As String = ""

        Dim crow As DataRow
        Dim sBuildingNo As String
        Dim sStreet As String
        Dim sCity As String

        sBuildingNo = ""
        sStreet = ""
        sCity = ""
        sBuildingNo = CStr(IIf(IsDBNull(oRow("HouseNmbr")), "", oRow("HouseNmbr")))
        sStreet = CStr(IIf(IsDBNull(oRow("Address1")), "", oRow("Address1")))
        sCity = CStr(IIf(IsDBNull(oRow("City")), "", oRow("City")))

        ' The product of the three lengths is zero when any part is empty; "12", "Main" and ""
        ' give 2 * 4 * 0 = 0.
        If sBuildingNo.Length * sStreet.Length * sCity.Length = 0 Then Exit Sub
        dt = DeCompressDataTable(_oMyValidationServer.GetHOHByAddress(sBuildingNo, sStreet, sCity, _nAgencyKey, False, _nApplicationKey, _ProgramYear))

        Dim RuleString As String = "There is at least 1 application with the same address."
        If dt IsNot Nothing AndAlso dt.Rows.Count <> 0 Then
            ' One hit reads "There is another application with this address."; two read "There are
            ' 2 other applications with this address.".
            If dt.Rows.Count = 1 Then
                BrokenRuleString &= "There is another application with this address."
            Else
                BrokenRuleString = BrokenRuleString & "There are " & dt.Rows.Count.ToString & " other " & "applications with this address."
            End If


            nCount2 = dt.Rows.Count

            For Each crow In dt.Rows
                nCount += 1
                BrokenRuleString &= vbCrLf & vbCrLf
                If nCount2 > 1 Then
                    BrokenRuleString &= "Application " & nCount.ToString & " information:" & vbCrLf
                Else
                    BrokenRuleString &= "Application information:" & vbCrLf
                End If
                If CBool(crow("ForThisAgency")) Then
                    BrokenRuleString &= FormatHOHInformation(crow)
                Else
                    BrokenRuleString &= FormatAgencyInformation(CInt(crow("AgencyKey")), CDate(crow("dteApplication")), CStr(crow("AppStatus")))
                End If
            Next


            AssertRule(RuleString, True, True, True, BrokenRuleString, GetHOHUniqueKey())
        Else
            AssertRule(RuleString, False, True, True, "", GetHOHUniqueKey())
        End If

    End Sub

    ''' <summary>
    ''' Checks that the application's CountyKey is among the counties or communities served by the
    ''' acting agency. The zip code lookup only supplies the key and name shown in the message;
    ''' membership is decided by the row's own CountyKey, with a null CountyKey filtered as 0.
    ''' </summary>
    Private Sub CountyChanged(ByRef oRow As DataRow)
        Dim counntyKey As Integer
        Dim oZips As New SupportingData.ZipCodes
        Dim zc As DataView
        Dim AppCounty As DataView
        oZips.LoadExisting()
        zc = New DataView(oZips.ObjectData)
        counntyKey = 0
        Dim CountName As String = ""
        AppCounty = New DataView(_oAgencyCounties.ObjectData)

        ' The zip code is quoted as text in the filter; a null zip becomes '' and finds nothing,
        ' leaving the displayed key 0 and the name empty.
        zc.RowFilter = "ZipCode = '" + IIf(IsDBNull(oRow("ZipCode")), "", oRow("ZipCode")) + "'"

        If zc.Count > 0 Then
            ' IIf evaluates both branches, so zc(0) is read even when the row's CountyKey is null;
            ' the null test only picks which value is kept.
            counntyKey = CInt(IIf(IsDBNull(oRow("CountyKey")), 0, zc(0).Row("CountyKey")))
            CountName = CStr(IIf(IsDBNull(oRow("CountyName")), "", zc(0).Row("CountyName")))
        End If

        AppCounty.RowFilter = "CountyKey = " & CStr(IIf(IsDBNull(oRow("CountyKey")), 0, oRow("CountyKey"))).ToString
        'Based on the client license, check the community or the county
        If oUser.UserLicense.Equals("EvvaRex") Then
            ' The EvvaRex license reports the same check as a community rather than a county.
            AssertRule(RULE_COMMUNITYISOUTSIDEOFAGENCY, AppCounty.Count <= 0, True, False, "Community:" & vbCrLf & counntyKey.ToString & " - " & CountName, "")
        Else
            AssertRule(RULE_COUNTYISOUTSIDEOFAGENCY, AppCounty.Count <= 0, True, False, "County:" & vbCrLf & counntyKey.ToString & " - " & CountName, "")
        End If
    End Sub

    ''' <summary>
    ''' Raises the too-old and future application date rules. An application 15 days before today
    ''' gives DateDiff 15 &gt; 14 and breaks the old rule; 14 days does not. A null date reads as
    ''' Date.MinValue and breaks the old rule.
    ''' </summary>
    Private Sub ApplicationDateChanged(ByRef oRow As DataRow)
        Dim aDate As Date

        aDate = CDate(IIf(IsDBNull(oRow("dteApplication")), Date.MinValue, oRow("dteApplication")))
        AssertRule(RULE_APPLICATIONDATEISTOOOLD, DateDiff(DateInterval.Day, aDate, Date.Today) > 14, True, True, "", "")
        AssertRule(RULE_APPLICATIONDATEISAFTERTODAY, aDate > Date.Today, True, True, "", "")

    End Sub

    ''' <summary>
    ''' Cross-checks statuses and claim funding: an approved Summer Cool or Summer Fill needs an
    ''' approved EAP status; claims on state-wide funds need EAP approval while their net and the
    ''' overall claim total are non-zero; claims on other funds need EAP or local funding approval.
    ''' </summary>
    Public Sub StatusChanged(ByRef oRow As DataRow)
        Dim EAPStatus As Integer = CInt(IIf(IsDBNull(oRow("EAPApplicationStatus")), 0, oRow("EAPApplicationStatus")))
        Dim SummerFill As Integer = CInt(IIf(IsDBNull(oRow("SummerFillStatus")), 0, oRow("SummerFillStatus")))
        Dim SummerCool As Integer = CInt(IIf(IsDBNull(oRow("SummerCoolStatus")), 0, oRow("SummerCoolStatus")))
        Dim LocalStatus As Integer = CInt(IIf(IsDBNull(oRow("LocalFundStatus")), 0, oRow("LocalFundStatus")))
        Dim isEAPApproved As Boolean = EAPStatus = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusApproved)
        Dim isSummerCoolApproved As Boolean = SummerCool = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.SummerCoolAppStatusApproved)
        Dim isSummerFillApproved As Boolean = SummerFill = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.SummerFillAppStatusApproved)
        Dim isLocalApproved As Boolean = LocalStatus = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.LocalFundingApproved)
        Dim claim As DataRow
        Dim ClaimTotal As Integer = 0

        ' ClaimTotal is an Integer, so each addition converts the running sum to a whole number;
        ' claims of 10.40 and 10.40 give 10 and then 20.
        For Each claim In _oApplicationData.Tables("Claims").Rows
            ClaimTotal = ClaimTotal + IIf(IsDBNull(claim("ClaimAmount")), 0, claim("ClaimAmount"))
        Next

        ' Example: Summer Cool approved with EAP not approved breaks this rule; approving EAP, or
        ' moving Summer Cool off approved, makes the condition False.
        AssertRule(RULE_EAPAPPROVEDSTATUSREQUIREDCOOL, isSummerCoolApproved AndAlso Not isEAPApproved, True, False, _
        "Set the Summer Cool Status to something other " & _
        "than 'APPROVED' or set the EAP Status to 'APPROVED' to " & _
        "resolve this error.", "")

        AssertRule(RULE_EAPAPPROVEDSTATUSREQUIREDFILL, isSummerFillApproved AndAlso Not isEAPApproved, True, False, _
        "Set the Summer Fill Status to something other " & _
        "than 'APPROVED' or set the EAP Status to 'APPROVED' to " & _
        "resolve this error.", "")

        ' Example: state-fund claims of 100 and -100 net to zero, so HasStateFundProgramOnClaims
        ' is False and the condition stays False without EAP approval.
        AssertRule(RULE_STATEWIDEFUNDONCLAIMSWITHOUTEAPAPPROVEDSTATUS, Not isEAPApproved AndAlso Me.HasStateFundProgramOnClaims AndAlso Not ClaimTotal = 0, True, False _
        , "This application has claims with a State-wide funding source assigned to them. The net total of these claim amounts must be zero in order to set the EAP application status to denied.", "")

        ' Any claim on a fund that IsStateFundSrcByKey rejects, whatever its amount, needs EAP or
        ' local funding approval.
        AssertRule(RULE_LOCALFUNDONCLAIMSWITHOUTEAPORLOCALAPPROVEDSTATUS, Not isEAPApproved AndAlso Not isLocalApproved AndAlso Me.HasLocalFundProgramOnClaims, True, False _
        , "This application has claims with a agency level funding source assigned to them. The EAP application status or the Local Funding application status must be approved for these claims to be valid.", "")

    End Sub

    ''' <summary>
    ''' Under the Indiana license the dwelling must be one of four dwelling codes; under any other
    ''' license any positive key passes. Both the dwelling and the ownership rules apply only to
    ''' applications whose EAP status is approved.
    ''' </summary>
    Public Sub ValidateDwellingType(ByVal oRow As DataRow)
        Dim nDwelling As Integer = CInt(IIf(IsDBNull(oRow("DwellingCK")), 0, oRow("DwellingCK")))
        Dim status As Integer = CInt(IIf(IsDBNull(oRow("EAPApplicationStatus")), 0, oRow("EAPApplicationStatus")))
        Dim isEAPApproved As Boolean = status = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusApproved)
        Dim valid As Boolean

        If oUser.UserLicense.Equals("Indiana") Then
            valid = nDwelling = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.DwellingTypeMobileHome) OrElse nDwelling = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.DwellingTypeSiteBuiltMultiUnit) OrElse nDwelling = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.DwellingTypeSiteBuiltSingle) OrElse nDwelling = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.DwellingTypeCamperRV)
        Else
            valid = nDwelling > 0
        End If
        AssertRule(RULE_DWELLINGTYPEINVALID, Not valid And isEAPApproved, True, False, "An invalid dwelling type was selected. Please select a dwelling type.", "")
        ' Ownership breaks only for an explicit 0; a null OwnershipCK leaves the condition False.
        AssertRule(RULE_OWNERSHIPREQUIRED, isEAPApproved AndAlso Not IsDBNull(oRow("OwnershipCK")) AndAlso oRow("OwnershipCK") = 0, True, False, "Ownship must be set for all approved EAP applications.", "")

    End Sub


    ''' <summary>
    ''' Same pattern as ValidateDwellingType: one of eight heating fuel codes under Indiana, any
    ''' positive key otherwise, checked only when EAP is approved.
    ''' </summary>
    Public Sub ValidatePrimaryHeatSource(ByVal oRow As DataRow)
        Dim nHeatCK As Integer = CInt(IIf(IsDBNull(oRow("HeatFuelCK")), 0, oRow("HeatFuelCK")))
        Dim status As Integer = CInt(IIf(IsDBNull(oRow("EAPApplicationStatus")), 0, oRow("EAPApplicationStatus")))
        Dim isEAPApproved As Boolean = status = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusApproved)
        Dim valid As Boolean

        If oUser.UserLicense.Equals("Indiana") Then
            valid = nHeatCK = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeCoal) OrElse nHeatCK = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeElectric) OrElse nHeatCK = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeKerosene) OrElse nHeatCK = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeLPGas) OrElse nHeatCK = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeNaturalGas) OrElse nHeatCK = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeOil) OrElse nHeatCK = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeWood) OrElse nHeatCK = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeCornPellets)
        Else
            valid = nHeatCK > 0
        End If

        AssertRule(RULE_PRIMARYHEATINVALID, Not valid And isEAPApproved, True, False, "An invalid primary heating source was selected. Please select a primary heating source.", "")

    End Sub

    ''' <summary>
    ''' Compares the Matrix page crisis benefit with the fund maximum, then flags crisis claims on
    ''' subsidized households. For program years 2013 and 2014 the maximum is the crisis fund's
    ''' alone; otherwise the crisis and emergency crisis maximums are added. Example: maximums of
    ''' 300 and 200 allow a crisis benefit of 500, and 501 breaks the rule.
    ''' </summary>
    Public Sub ValidateCrisisAmount(ByVal oRow As DataRow)
        Dim benefit As Double = CDbl(IIf(IsDBNull(oRow("BenefitCrisis")), 0, oRow("BenefitCrisis")))
        Dim benefitDate As Date = CDate(IIf(IsDBNull(oRow("dteApplication")), Now(), oRow("dteApplication")))
        Dim dt As DataTable
        Dim dv As DataView

        Dim maxBenefit As Double
        Select Case _ProgramYear
            Case 2013, 2014
                maxBenefit = _oFundPrograms.FundProgramMaxBenefit(_nAgencyKey, _oFundPrograms.KeyByInternalID(fiscal.FundPrograms.CommonInternalIDs.Crisis), oRow("ProgramYear"))
            Case Else
                maxBenefit = _oFundPrograms.FundProgramMaxBenefit(_nAgencyKey, _oFundPrograms.KeyByInternalID(fiscal.FundPrograms.CommonInternalIDs.Crisis), oRow("ProgramYear")) + _oFundPrograms.FundProgramMaxBenefit(_nAgencyKey, _oFundPrograms.KeyByInternalID(fiscal.FundPrograms.CommonInternalIDs.EmergencyCrisis), oRow("ProgramYear"))
        End Select

        Dim bOverLimit As Boolean = benefit > maxBenefit
        AssertRule(RULE_CRISISAMOUNTISOVERCRISISLIMIT, bOverLimit, True, False, "The Crisis amount entered on the Matrix page is greater than the " & _
                                                    "Crisis funding program maximum benefit amount that was " & _
                                                    "entered on the funding sources maintenance screen.  " & _
                                                    "The current maximum amount allowed is $" & maxBenefit.ToString & ".", "")
        ' Claim rows are filtered to EAPFPKey 2 and copied with ToTable; one subsidized-crisis
        ' assert is made per such claim.
        dv = New DataView
        dv.Table = _oApplicationData.Tables("Claims")
        dv.RowFilter = "EAPFPKey = '2' "
        dt = dv.ToTable

        ' CDate runs on dteClaim directly, so the filtered claims are expected to carry a date;
        ' the condition is True for a subsidized household when the claim date is on or after the
        ' literal date and the program year is not 2014.
        For Each cRow As DataRow In dt.Rows
            Dim dtClaimdate As Date = CDate(cRow("dteClaim"))
            Dim bSubsidized = CBool(oRow("Subsidized")) And dtClaimdate >= "04/01/2014" And Not _ProgramYear = 2014

            AssertRule(RULE_CRISIS_CLAIM_ON_SUBSIDIZED_HOUSEHOLD, bSubsidized, True, False, RULE_CRISIS_CLAIM_ON_SUBSIDIZED_HOUSEHOLD, "")

        Next

    End Sub

    ''' <summary>
    ''' True when HeatSourceIsOperable is False and money goes to the heat source: a non-electric
    ''' household with heating fuel claims above zero, or an electric-heat household with electric
    ''' claims above ProgramElectricAdder. With an adder of 50, electric heat and electric claims of
    ''' 50 pass while 75 break. A null HeatSourceIsOperable skips the assert.
    ''' </summary>
    Public Sub ValidateInoperableHeatSource()
        Dim nHeatClaimTotal As Decimal
        Dim nElecClaimTotal As Decimal
        Dim bHeatClaimCheck As Boolean
        Dim bElecClaimCheck As Boolean


        ' CDec runs on each matching ClaimAmount, so these sums expect non-null amounts; with no
        ' matching claims the sum is 0.
        nHeatClaimTotal = (From clm In _oApplicationData.Tables("Claims") _
                           Where clm("ClaimTypeCK") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeHeatingFuel) _
                           Select CDec(clm("ClaimAmount"))).Sum()

        nElecClaimTotal = (From clm In _oApplicationData.Tables("Claims") _
                           Where clm("ClaimTypeCK") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeElectric) _
                           Select CDec(clm("ClaimAmount"))).Sum()

        bHeatClaimCheck = IIf(_oApplicationData.Tables("Application").Rows(0).Item("HeatFuelCK") <> _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeElectric) AndAlso nHeatClaimTotal > 0, True, False)
        bElecClaimCheck = IIf(_oApplicationData.Tables("Application").Rows(0).Item("HeatFuelCK") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeElectric) AndAlso nElecClaimTotal > oUser.ProgramElectricAdder, True, False)

        If Not IsDBNull(_oApplicationData.Tables("Application").Rows(0).Item("HeatSourceIsOperable")) Then
            AssertRule(RULE_HEAT_SOURCE_INOPERABLE_WITH_NON_ZERO_CLAIMS, IIf(_oApplicationData.Tables("Application").Rows(0).Item("HeatSourceIsOperable") = False AndAlso (bHeatClaimCheck OrElse bElecClaimCheck), True, False), True, False, RULE_HEAT_SOURCE_INOPERABLE_WITH_NON_ZERO_CLAIMS, "")
        End If

    End Sub

    ''' <summary>
    ''' Nets the amounts of claims on state-wide funds, with a null fund key tested as 0, and
    ''' reports whether the net is non-zero. CInt rounds each amount to whole units before it is
    ''' added.
    ''' </summary>
    Private Function HasStateFundProgramOnClaims() As Boolean
        Dim bFound As Boolean = False
        Dim nTotal As Integer = 0
        Dim nFundProgramKey As Integer
        For Each crow As DataRow In _oApplicationData.Tables("Claims").Rows
            nFundProgramKey = CInt(IIf(IsDBNull(crow("EAPFPKey")), 0, crow("EAPFPKey")))
            If _oFundPrograms.IsStateFundSrcByKey(nFundProgramKey) Then
                nTotal += CInt(IIf(IsDBNull(crow("ClaimAmount")), 0, crow("ClaimAmount")))

            End If
        Next

        Return Not nTotal = 0
    End Function

    ''' <summary>
    ''' True when any claim's fund is not a state-wide fund, however the amounts net; a null fund
    ''' key is tested as 0.
    ''' </summary>
    Private Function HasLocalFundProgramOnClaims() As Boolean
        Dim bFound As Boolean = False
        Dim nFundProgramKey As Integer
        For Each crow As DataRow In _oApplicationData.Tables("Claims").Rows
            nFundProgramKey = CInt(IIf(IsDBNull(crow("EAPFPKey")), 0, crow("EAPFPKey")))
            If Not _oFundPrograms.IsStateFundSrcByKey(nFundProgramKey) Then
                bFound = True

            End If
        Next
        Return bFound
    End Function

    ''' <summary>
    ''' Indiana license only. For a subsidized household it asserts once per claim, with a True
    ''' condition when the program year is not 2014 and the claim date is on or after 4/1/2014; a
    ''' null claim date gives False. With no claims, or when not subsidized, no assert is made.
    ''' </summary>
    Public Sub ValidateSubsidized(ByVal oRow As DataRow)
        If oUser.UserLicense.Equals("Indiana") Then
            Dim claim As DataRow
            For Each claim In _oApplicationData.Tables("Claims").Rows
                If oRow("Subsidized") Then
                    AssertRule(RULE_SUBSIDIZEDINVALID, Not (oRow("ProgramYear") = 2014) And (Not IsDBNull(claim("dteClaim")) AndAlso CDate(claim("dteClaim")) >= #4/1/2014#), True, oUser.IsSupervisor Or oUser.IsSuperUser Or oUser.CanDoThis(RIAAIdentity.RIAAFunctions.ApplicationsClaimsMaxBenefitOverride) _
                    , "This application is marked as subsidized AND a CRISIS benefit is present.", "")
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Indiana license only, program years from 2011: an electric claim on a dwelling with electric
    ''' included breaks the rule; ValidateHeatIncl does the same for heating claims with heat
    ''' included.
    ''' </summary>
    Public Sub ValidateElecIncl(ByVal oRow As DataRow)
        If oUser.UserLicense.Equals("Indiana") Then

            AssertRule(RULE_ELEC_CLAIM_ELEC_INCL, (oRow("ProgramYear") >= 2011) AndAlso oRow("ElectricIncluded") AndAlso (Me.HasElecClaim), True, True, _
            "The dwelling on this " & _
            "application is marked as electric included in rent AND " & _
            "an ELECTRIC claim is added.", "")
        End If
    End Sub

    Public Sub ValidateHeatIncl(ByVal oRow As DataRow)
        If oUser.UserLicense.Equals("Indiana") Then

            AssertRule(RULE_HEAT_CLAIM_HEAT_INCL, (oRow("ProgramYear") >= 2011) AndAlso oRow("HeatIncluded") AndAlso (Me.HasHeatClaim), True, True, _
            "The dwelling on this " & _
            "application is marked as heat included in rent AND " & _
            "a HEATING claim is added.", "")
        End If
    End Sub

    ''' <summary>
    ''' Indiana license only; ZeroIncome is True when no member has income above zero, including an
    ''' empty Members table.
    ''' </summary>
    Public Sub ValidateZeroIncome(ByVal oRow As DataRow)
        If oUser.UserLicense.Equals("Indiana") Then

            AssertRule(RULE_ZERO_INCOME, Me.ZeroIncome, True, True, _
            "The total household income for this application is zero dollars.", "")
        End If
    End Sub

    ''' <summary>
    ''' For a non-HOH member with a DOB, flags zero income once the member is 18 or older as of
    ''' today. A DOB exactly 18 years before today passes the &lt;= test and counts as adult; one a
    ''' day later does not. A null DOB gives empty text and skips the check.
    ''' </summary>
    Public Sub ValidateMemberIncome(ByVal oRow As DataRow)
        Dim sMbrKey As String = CStr(IIf(IsDBNull(oRow("UniqueKey")), "", oRow("UniqueKey")))
        If oRow("DOB").ToString.Length > 0 Then
            Dim mDOB As Date = oRow("DOB").ToString
            Dim nDOB18Year As Date = Today.AddYears(-18)
            If mDOB <= nDOB18Year And oRow("IsHOH") = False Then
                AssertRule(RULE_MEMBERADULTNOINCOME, oRow("Income") = 0, _
                True, True, "The income for member, " + oRow("FullName") + ", is zero.", sMbrKey)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Finds the member row with the largest Income and breaks the rule when it is not the HOH. The
    ''' expression selects every row equal to the maximum and FirstOrDefault takes the first, so
    ''' among tied members row order decides. The result is keyed by AppMemberKey, not UniqueKey. At
    ''' least one member row is expected, because the result is indexed directly.
    ''' </summary>
    Public Sub ValidateHOHIncome(ByVal oMember As DataTable)
        Dim oHOHRow As DataRow

        oHOHRow = oMember.Select("Income = MAX(Income)").FirstOrDefault


        AssertRule(RULE_HOHMUSTHAVEHIGHESTINCOME, oHOHRow("IsHOH") <> True, False, True, RULE_HOHMUSTHAVEHIGHESTINCOME, CStr(oHOHRow("AppMemberKey")))

    End Sub

    ''' <summary>
    ''' True when a vendor-sponsored program is chosen, YearBuilt is present, and either YearBuilt
    ''' is under 1700 or no electric account number is entered. Program key 3, YearBuilt 1950 and an
    ''' empty account number give True; the same with a null YearBuilt gives False.
    ''' </summary>
    Public Sub ValidateCFLChk(ByVal oRow As DataRow)
        AssertRule(RULE_CFL_REQUIRED_PARAMETERS, Not IsDBNull(oRow("VendorSponsoredProgramKey")) AndAlso oRow("VendorSponsoredProgramKey") > 0 AndAlso Not IsDBNull(oRow("YearBuilt")) AndAlso (oRow("YearBuilt") < 1700 OrElse IsDBNull(oRow("ElectricAccountNumber")) OrElse oRow("ElectricAccountNumber") = ""), _
                   False, False, RULE_CFL_REQUIRED_PARAMETERS, "")

    End Sub

    ''' <summary>
    ''' True when SMS opt-in has no carrier key or e-mail opt-in has an empty address. Equals(True)
    ''' compares the stored value, so a null opt-in counts as not opted in.
    ''' </summary>
    Public Sub ValidateNotifications(ByVal oRow As DataRow)
        Dim check As Boolean = False
        If (oRow("OptInSMS").Equals(True) AndAlso IsDBNull(oRow("SMSCarrierKey"))) Then
            check = True
        End If

        If (oRow("OptInEmail").Equals(True) AndAlso String.IsNullOrEmpty(oRow("NotificationEmailAddress").ToString())) Then
            check = True
        End If
        AssertRule(RULE_OPT_IN_TEXT_AND_OR_EMAIL, check, False, False, RULE_OPT_IN_TEXT_AND_OR_EMAIL, "")
    End Sub

    ''' <summary>
    ''' HasElecClaim and HasHeatClaim scan the claims and return True when any row has the matching
    ''' ClaimTypeCK; ValidateElecIncl and ValidateHeatIncl use them.
    ''' </summary>
    Private Function HasElecClaim() As Boolean
        Dim claim As DataRow
        Dim ret As Boolean = False
        For Each claim In _oApplicationData.Tables("Claims").Rows
            If claim("ClaimTypeCK") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeElectric) Then
                ret = True
            End If
        Next
        Return ret
    End Function

    Private Function HasHeatClaim() As Boolean
        Dim claim As DataRow
        Dim ret As Boolean = False
        For Each claim In _oApplicationData.Tables("Claims").Rows
            If claim("ClaimTypeCK") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeHeatingFuel) Then

                ret = True
            End If
        Next
        Return ret
    End Function

    ''' <summary>
    ''' Starts True and turns False at the first member with Income above zero, so zero or negative
    ''' incomes and an empty table return True.
    ''' </summary>
    Private Function ZeroIncome() As Boolean
        Dim bRet As Boolean = True
        Dim member As DataRow
        For Each member In _oApplicationData.Tables("Members").Rows
            If member("Income") > 0 Then
                bRet = False
            End If
        Next

        Return bRet
    End Function

    ''' <summary>
    ''' Four date bands per note: more than a year ahead up to 6/6/2079, after 6/6/2079, more than a
    ''' year back down to 1/1/1900, and before 1/1/1900. A null note date reads as Date.MinValue and
    ''' breaks only the before-1900 rule. Referrals, actions and trash stickers repeat the same four
    ''' bands.
    ''' </summary>
    Private Sub ValidateNotes()
        Dim oRow As DataRow
        Dim dNoteDate As Date
        Dim bBroken As Boolean = False
        Dim NoteKey As String

        For Each oRow In _oApplicationData.Tables("Notes").Rows
            ' Date.Now includes the time of day, so a note dated exactly one year ahead at
            ' midnight stays inside the limit.
            dNoteDate = CDate(IIf(IsDBNull(oRow("dteNote")), Date.MinValue, oRow("dteNote")))
            NoteKey = CStr(IIf(IsDBNull(oRow("UniqueKey")), "", oRow("UniqueKey")))
            'Future note dates trigger 1 year ahead, limited by the maximum SQL smalldatetime of 6/6/2079
            bBroken = dNoteDate > Date.Now.AddYears(1) And dNoteDate <= #6/6/2079#
            AssertRule("Note date selected is more than 1 year in the future.", bBroken, True, True, _
                       "The note date selected is more than one year in the future." & vbCrLf & vbCrLf & "Current Note Date: " & dNoteDate.ToShortDateString, _
                        NoteKey)

            bBroken = dNoteDate > #6/6/2079#
            'Limit of SQL smalldatetime, anything after this date errors out on SQL
            AssertRule("Note date selected is after than 6/6/2079.", bBroken, True, False, _
                        "The note date must be before 6/6/2079." & vbCrLf & vbCrLf & "Current Note Date: " & dNoteDate.ToShortDateString, _
                        NoteKey)

            bBroken = dNoteDate < Date.Now.AddYears(-1) And dNoteDate >= #1/1/1900#
            'Past note dates trigger 1 year before, limited by the minimum SQL smalldatetime of 1/1/1900
            AssertRule("Note date selected is more than 1 year in the past.", bBroken, True, True, _
                       "Note date selected is more than 1 year in the past." & vbCrLf & vbCrLf & "Current Note Date: " & dNoteDate.ToShortDateString, _
                        NoteKey)

            bBroken = dNoteDate < #1/1/1900#
            'Limit of SQL smalldatetime, anything lower will error out on SQL
            AssertRule("Note date selected is before 1/1/1900.", bBroken, True, False, _
                        "The note date selected is before 1/1/1900.  Please select a date that is not before 1/1/1900." & vbCrLf & vbCrLf & "Current Note Date: " & dNoteDate.ToShortDateString, _
                        NoteKey)

        Next

    End Sub

    ''' <summary>
    ''' Checks each referral's type against category 9 codes and its date against the same four
    ''' bands as notes, and tracks whether any referral has ReferralCK 57. After the loop, an
    ''' application without such a referral whose MatrixPoints reach the agency's MatrixPoints limit
    ''' breaks the WAP referral rule; otherwise ClearBrokenRules is called with the application key.
    ''' </summary>
    Private Sub ValidateReferrals()
        Dim oRow As DataRow
        Dim oApp As DataRow
        Dim oAgenciesServer As SupportingData.Agencies
        Dim bBroken As Boolean
        Dim bWAP As Boolean = False 'Boolean for WAP rule
        Dim bValidReferral As Boolean
        Dim sAppNmbr As String
        Dim RefCK As Integer
        Dim dtrefdate As Date
        Dim Refkey As String
        Dim CodeDV As DataView


        For Each oRow In _oApplicationData.Tables("Referrals").Rows
            RefCK = CInt(IIf(IsDBNull(oRow("ReferralCK")), 0, oRow("ReferralCK")))
            dtrefdate = CDate(IIf(IsDBNull(oRow("dteReferral")), Date.MinValue, oRow("dteReferral")))
            Refkey = CStr(IIf(IsDBNull(oRow("UniqueKey")), "", oRow("UniqueKey")))


            'Check for WAP Referral 
            bWAP = bWAP OrElse (RefCK = 57)

            ' The view is rebuilt for each referral and then narrowed by CodeKey; a match means
            ' the referral type is a current category 9 code.
            CodeDV = New DataView(_oCodes.ObjectData, "CategoryKey=9", "", DataViewRowState.CurrentRows)

            If _oApplicationData.Tables("Referrals").Rows.Count > 0 Then
                CodeDV.RowFilter = "CodeKey=" & RefCK.ToString

                'Invalid Referral Check
                bValidReferral = IIf(CodeDV.Count > 0, True, False)
            End If

            ' bValidReferral is True when ReferralCK is found among the category 9 codes, so
            ' this rule breaks when it is not found. A null ReferralCK is read as 0 and fails.
            AssertRule("Invalid referral type selected.", Not bValidReferral, False, False, _
                    "A valid referral type must be selected from the referral dropdown list on the application details section." & _
                    vbCrLf & vbCrLf & "Referral Date: " & dtrefdate.ToShortDateString(), Refkey)

            'Check for future referral date 
            bBroken = dtrefdate > Date.Now.AddYears(1) And dtrefdate <= #6/6/2079#
            AssertRule("Referral date selected is more than 1 year in the future.", bBroken, True, True, _
                       "The Referral date selected is more than one year in the future." & vbCrLf & vbCrLf & "Current Referral Date: " & dtrefdate.ToShortDateString, _
                       Refkey)

            bBroken = dtrefdate > #6/6/2079#
            'Limit of SQL smalldatetime, anything after this date errors out on SQL
            AssertRule("Referral date selected is after than 6/6/2079.", bBroken, True, False, _
                        "The Referral date must be before 6/6/2079." & vbCrLf & vbCrLf & "Current Referral Date: " & dtrefdate.ToShortDateString, _
                        Refkey)

            bBroken = dtrefdate < Date.Now.AddYears(-1) And dtrefdate >= #1/1/1900#
            AssertRule("Referral date selected is more than 1 year in the past.", bBroken, True, True, _
                       "Referral date selected is more than 1 year in the past." & vbCrLf & vbCrLf & "Current Referral Date: " & dtrefdate.ToShortDateString, _
                        Refkey)

            bBroken = dtrefdate < #1/1/1900#
            'Limit of SQL smalldatetime, anything lower will error out on SQL
            AssertRule("Referral date selected is before 1/1/1900.", bBroken, True, False, _
                        "The Referral date selected is before 1/1/1900.  Please select a date that is not before 1/1/1900." & vbCrLf & vbCrLf & "Current Referral Date: " & dtrefdate.ToShortDateString, _
                        Refkey)

        Next

        oApp = _oApplicationData.Tables("Application").Rows(0)
        oAgenciesServer = New SupportingData.Agencies
        sAppNmbr = CStr(oApp("ApplicationKey"))

        oAgenciesServer.LoadExisting(CInt(oApp("AgencyKey")))

        ' Example: an agency limit of 12 with application MatrixPoints of 14 and no referral of 57
        ' breaks the rule; 11 points do not. The agency row comes from agencies loaded for the
        ' application's own AgencyKey and is expected to exist, since First is called on it.
        If Not bWAP AndAlso oApp("MatrixPoints") >= oAgenciesServer.ObjectData.Select("AgencyKey = " & oApp("AgencyKey")).First.Item("MatrixPoints") Then
            AssertRule("WAP Referral Required.", True, True, True, "WAP Referral Required.  Application Matrix Points, " & oApp("MatrixPoints") & ", is equal to or exceeds Agency Matrix Limit of " & oAgenciesServer.ObjectData.Select("AgencyKey = " & oApp("AgencyKey")).First.Item("MatrixPoints") & ".", sAppNmbr)
        Else
            ClearBrokenRules(sAppNmbr)
        End If

    End Sub
    ''' <summary>
    ''' Checks each action against the actions loaded for the acting agency and its date against the
    ''' same four bands used for notes. A null ActionKey is read as 0 and is valid only if an agency
    ''' action with key 0 exists.
    ''' </summary>
    Private Sub ValidateActions()
        Dim oRow As DataRow
        Dim oAgencyActionsServer As New SupportingData.AgencyActions
        Dim bBroken As Boolean
        Dim bValidAction As Boolean
        Dim nActionKey As Integer
        Dim dtActionDate As Date
        Dim nKey As String
        Dim ActionDV As DataView

        bValidAction = False
        bBroken = False

        oAgencyActionsServer.LoadExisting(_nAgencyKey, 0, False, True)
        For Each oRow In _oApplicationData.Tables("Actions").Rows
            nActionKey = CInt(IIf(IsDBNull(oRow("ActionKey")), 0, oRow("ActionKey")))
            nKey = CStr(IIf(IsDBNull(oRow("UniqueKey")), "", oRow("UniqueKey")))
            dtActionDate = CDate(IIf(IsDBNull(oRow("dteAction")), Date.MinValue, oRow("dteAction")))

            ActionDV = New DataView(oAgencyActionsServer.ObjectData)
            ActionDV.RowFilter = "ActionKey = " & nActionKey.ToString

            If ActionDV.Count > 0 Then
                bValidAction = True
            Else
                bValidAction = False
            End If

            AssertRule("Invalid action selected.", Not bValidAction, False, False, _
                    "A valid action must be selected from the action dropdown list on the application details section." & _
                    vbCrLf & vbCrLf & "ActionDate Date: " & dtActionDate.ToShortDateString(), nKey)

            bBroken = dtActionDate > Date.Now.AddYears(1) And dtActionDate <= #6/6/2079#
            AssertRule("Action date selected is more than 1 year in the future.", bBroken, True, True, _
                       "The Action date selected is more than one year in the future." & vbCrLf & vbCrLf & "Current Action Date: " & dtActionDate.ToShortDateString, _
                       nKey)

            bBroken = dtActionDate > #6/6/2079#
            'Limit of SQL smalldatetime, anything after this date errors out on SQL
            AssertRule("Action date selected is after than 6/6/2079.", bBroken, True, False, _
                        "The Action date must be before 6/6/2079." & vbCrLf & vbCrLf & "Current Action Date: " & dtActionDate.ToShortDateString, _
                        nKey)

            bBroken = dtActionDate < Date.Now.AddYears(-1) And dtActionDate >= #1/1/1900#
            AssertRule("Action date selected is more than 1 year in the past.", bBroken, True, True, _
                       "Action date selected is more than 1 year in the past." & vbCrLf & vbCrLf & "Current Action Date: " & dtActionDate.ToShortDateString, _
                        nKey)
            bBroken = dtActionDate < #1/1/1900#
            'Limit of SQL smalldatetime, anything lower will error out on SQL
            AssertRule("Action date selected is before 1/1/1900.", bBroken, True, False, _
                        "The Action date selected is before 1/1/1900.  Please select a date that is not before 1/1/1900." & vbCrLf & vbCrLf & "Current Action Date: " & dtActionDate.ToShortDateString, _
                        nKey)
        Next

    End Sub

    ''' <summary>
    ''' Applies the four date bands to each trash sticker's disbursed date, then limits the table to
    ''' two rows: three sticker rows break the limit rule, two do not.
    ''' </summary>
    Private Sub ValidateTrashStickers()
        Dim oRow As DataRow
        Dim dDisbursementDate As Date
        Dim bBroken As Boolean
        Dim nKey As String

        For Each oRow In _oApplicationData.Tables("TrashStickers").Rows
            dDisbursementDate = CDate(IIf(IsDBNull(oRow("dteDisbursed")), Date.MinValue, oRow("dteDisbursed")))
            nKey = CStr(IIf(IsDBNull(oRow("UniqueKey")), "", oRow("UniqueKey")))
            bBroken = dDisbursementDate > Date.Now.AddYears(1) And dDisbursementDate <= #6/6/2079#
            AssertRule("Trash Sticker Disbursed date selected is more than 1 year in the future.", bBroken, True, True, _
                       "The Trash Sticker Disbursed date selected is more than one year in the future." & vbCrLf & vbCrLf & "Current Trash Sticker Disbursed Date: " & dDisbursementDate.ToShortDateString, _
                       nKey)

            bBroken = dDisbursementDate > #6/6/2079#
            'Limit of SQL smalldatetime, anything after this date errors out on SQL
            AssertRule("Trash Sticker Disbursed date selected is after than 6/6/2079.", bBroken, True, False, _
                        "The Trash Sticker Disbursed date must be before 6/6/2079." & vbCrLf & vbCrLf & "Current Trash Sticker Disbursed Date: " & dDisbursementDate.ToShortDateString, _
                        nKey)

            bBroken = dDisbursementDate < Date.Now.AddYears(-1) And dDisbursementDate >= #1/1/1900#
            AssertRule("Trash Sticker Disbursed date selected is more than 1 year in the past.", bBroken, True, True, _
                       "Trash Sticker Disbursed date selected is more than 1 year in the past." & vbCrLf & vbCrLf & "Current Trash Sticker Disbursed Date: " & dDisbursementDate.ToShortDateString, _
                        nKey)
            bBroken = dDisbursementDate < #1/1/1900#
            'Limit of SQL smalldatetime, anything lower will error out on SQL
            AssertRule("Trash Sticker Disbursed date selected is before 1/1/1900.", bBroken, True, False, _
                        "The Trash Sticker Disbursed date selected is before 1/1/1900.  Please select a date that is not before 1/1/1900." & vbCrLf & vbCrLf & "Current Trash Sticker Disbursed Date: " & dDisbursementDate.ToShortDateString, _
                        nKey)
        Next

        bBroken = (_oApplicationData.Tables("TrashStickers").Rows.Count > 2)
        AssertRule("Trash Sticker limit exceeded.", bBroken, True, False, _
                    "The maximum number of trash stickers on a central intake application is two." & _
                   "  Please reduce the number of trash stickers to two.", "")
    End Sub

    ''' <summary>
    ''' Builds the claim detail block appended to claim messages. Any exception while reading the
    ''' row, such as a missing column, is caught; fields read before it keep their values and the
    ''' rest stay empty. A null amount shows as 0.
    ''' </summary>
    Private Function GetClaimInformation(ByRef oRow As DataRow) As String
        'dteClaim
        Dim ClaimDate As Date
        Dim ClaimDateString As String = ""
        'Fund Source
        Dim FundSource As String = ""
        'Claim Amount
        Dim ClaimAmount As String = ""
        'Vendor
        Dim ClaimVendor As String = ""

        Dim ClaimInfo As String
        Try
            'Get the Claim Date from the claims table
            If IsDBNull(oRow("dteClaim")) Then
                ClaimDateString = ""
            Else
                ClaimDate = CDate(oRow("dteClaim"))
                ClaimDateString = ClaimDate.ToShortDateString
            End If

            'Get the FundSource from the claims table
            FundSource = CStr(IIf(IsDBNull(oRow("FundName")), "", oRow("FundName")))

            'Get the Claim Amount from the claims table
            ClaimAmount = CStr(IIf(IsDBNull(oRow("ClaimAmount")), "0", oRow("ClaimAmount")))

            'Get the Vendor from the claims table
            ClaimVendor = CStr(IIf(IsDBNull(oRow("VendorName")), "", oRow("VendorName")))

        Catch ex As Exception

        End Try

        ' The block opens with two line breaks so it reads as its own paragraph after the rule
        ' text.
        ClaimInfo = vbCrLf & vbCrLf
        ClaimInfo &= "Claim Information:" & vbCrLf
        ClaimInfo &= "Claim Date: " & ClaimDateString & vbCrLf
        ClaimInfo &= "Funding Source: " & FundSource & vbCrLf
        ClaimInfo &= "Claim Amount: " & ClaimAmount & vbCrLf
        ClaimInfo &= "Vendor: " & ClaimVendor & vbCrLf

        Return ClaimInfo
    End Function

#End Region

#Region "Supporting Methods"

    ''' <summary>
    ''' Returns the SSN of the first member with IsHOH True, or an empty string when no member is
    ''' flagged.
    ''' </summary>
    Private Function GetHOHSSN() As String
        Dim dvHOH As New DataView(_oApplicationData.Tables("Members"))
        Dim HOHSSN As String = ""

        dvHOH.RowFilter = "IsHOH = True"

        If dvHOH.Count > 0 Then
            HOHSSN = CStr(dvHOH.Item(0).Row("SSN"))
        End If

        Return HOHSSN
    End Function

    ''' <summary>
    ''' Same lookup as GetHOHSSN, returning the HOH's UniqueKey; AddressChanged keys its rule with
    ''' it.
    ''' </summary>
    Private Function GetHOHUniqueKey() As String
        Dim dvHOH As New DataView(_oApplicationData.Tables("Members"))
        Dim hohKey As String = ""

        dvHOH.RowFilter = "IsHOH = True"

        If dvHOH.Count > 0 Then
            hohKey = CStr(dvHOH.Item(0).Row("UniqueKey"))
        End If

        Return hohKey
    End Function

    ''' <summary>
    ''' Joins non-HOH member SSNs with commas, leaving out 000000000 and 999999999; for members with
    ''' SSNs X and Y the result is "X,Y". ValidateClaims passes it to GetPreviousSummerFill together
    ''' with the HOH SSN.
    ''' </summary>
    Private Function GetMemberSSNs() As String
        Dim oRow As DataRow
        Dim nSSN As String = "" 'Individual members SSN used for checks
        Dim sFinalMemberSSNs As String = "" 'Final member SSNs results

        'Membership data
        For Each oRow In _oApplicationData.Tables("Members").Rows

            nSSN = CStr(IIf(IsDBNull(oRow("SSN")), "", oRow("SSN"))) 'pull member SSN, skip if it is a placeholder 000000000 or 999999999

            If Not (nSSN = "000000000" Or nSSN = "999999999") And Not oRow("IsHOH") Then 'So if its not a placeholder SSN we will add it to the Member SSN string
                sFinalMemberSSNs &= nSSN & ","
            End If

        Next

        If sFinalMemberSSNs.Length > 0 Then
            sFinalMemberSSNs = sFinalMemberSSNs.Remove(sFinalMemberSSNs.Length - 1, 1) 'Trim the extra comma off the end.
        End If

        Return sFinalMemberSSNs
    End Function

    ''' <summary>
    ''' Returns income as a percentage of the poverty guideline for the application date; the
    ''' guideline grows by PerPerson for each member after the first. Example: 3 members, Amount
    ''' 11000 and PerPerson 4000 give 19000, and income 14250 gives 14250 / 19000 * 100 = 75. Both
    ''' figures are rounded to whole units before dividing, the result to two decimals; no guideline
    ''' or a zero guideline gives 0.
    ''' </summary>
    Private Function GetIncomeLevel() As Decimal
        Dim pInfo As SupportingData.PovDetail
        Dim PovAmount As Decimal

        Dim Result As Decimal

        If _oPovServer Is Nothing Then _oPovServer = New SupportingData.Poverty
        Try
            pInfo = _oPovServer.GetPovertyGuideline(CDate(_oApplicationData.Tables("Application").Rows(0).Item("dteApplication")))
            If pInfo IsNot Nothing Then
                PovAmount = CDec(((CInt(_oApplicationData.Tables("Members").Rows.Count - 1) * pInfo.PerPerson) + pInfo.Amount))
                If Not PovAmount = 0 Then
                    Result = ((Math.Round(AnnualIncome) / Math.Round(PovAmount)) * 100)
                End If


            End If
            Return Math.Round(Result, 2)
        Finally
            pInfo = Nothing
        End Try

    End Function

    ''' <summary>
    ''' Adds each member's Income late-bound into a Decimal; used by GetIncomeLevel and by both
    ''' matrix recomputations.
    ''' </summary>
    Private Function AnnualIncome() As Decimal
        Dim Result As Decimal = 0
        Dim oRow As DataRow
        Try
            For Each oRow In _oApplicationData.Tables("Members").Rows
                Result += oRow("Income")
            Next

        Finally
            oRow = Nothing
        End Try

        Return Result
    End Function

    ''' <summary>
    ''' Counts member rows one by one, giving the same number as Rows.Count; the fuel matrix filter
    ''' uses it as the household size.
    ''' </summary>
    Private Function GetMemberCount() As Integer
        Dim Result As Integer = 0
        Dim oRow As DataRow
        Try
            For Each oRow In _oApplicationData.Tables("Members").Rows
                Result += 1
            Next

        Finally
            oRow = Nothing
        End Try

        Return Result
    End Function

    ''' <summary>
    ''' Sets the household, disabled, elderly and young-child counts the points matrix reads.
    ''' Without a Members table the counts keep their defaults of 0, and Disabled must be non-null
    ''' for CBool.
    ''' </summary>
    Private Sub CalculateCounts()
        Dim nAge As Integer
        Dim oRow As DataRow

        If _oApplicationData.Tables("Members") Is Nothing Then 'members datatable is null, return.
            Exit Sub
        Else
            Try

                'Initialize the 3 'special' counts to 0
                _nCount0_5 = 0
                _nCountDisabled = 0
                _nCountElderly = 0
                _nCountInHousehold = _oApplicationData.Tables("Members").Rows.Count

                For Each oRow In _oApplicationData.Tables("Members").Rows
                    ' MemberAge returns 0 for a missing DOB, so a member without a DOB is counted
                    ' in the 0 to 5 group.
                    nAge = CInt(MemberAge(oRow))
                    If CBool(oRow("Disabled")) Then _nCountDisabled += 1
                    If nAge >= 60 Then _nCountElderly += 1
                    If nAge <= 5 Then _nCount0_5 += 1
                Next
            Finally
                oRow = Nothing
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Age in whole years at the application date: days between DOB and application date divided by
    ''' 365.25, rounded down. 21915 days give exactly 60 and count as elderly; 21914 days give
    ''' 59.997, which floors to 59.
    ''' </summary>
    Private Function MemberAge(ByVal oMemberRow As DataRow) As Decimal
        Dim dDOB As String = ""
        If Not IsDBNull(oMemberRow("DOB")) Then
            ' The DOB goes to short-date text and back through CDate, both under the current
            ' culture, so only the date part is kept.
            dDOB = CDate(oMemberRow("DOB")).ToString("d")
        End If


        If dDOB = "" Then
            Return 0
        Else
            Dim AppDate As Date = CDate(_oApplicationData.Tables("Application").Rows(0).Item("dteApplication"))
            Return Math.Floor(AppDate.Subtract(CDate(dDOB)).Days / 365.25)
        End If
    End Function


#Region "String formatters"
    ''' <summary>
    ''' Current member block for the SSN match messages; a null DOB prints as the short date of
    ''' Date.MinValue.
    ''' </summary>
    Private Function FormatCurrentMemberInformation(ByVal oRow As DataRow) As String
        Dim Result As String = ""
        Dim DOB As Date = CDate(IIf(IsDBNull(oRow("DOB")), Date.MinValue, oRow("DOB")))
        Result &= "Member Information: "
        Result += vbCrLf + IIf(IsDBNull(oRow("FullName")), "", oRow("FullName"))
        Result &= vbCrLf & "DOB: " & DOB.ToShortDateString
        Result &= vbCrLf & "SSN: " & FormatSSN(CStr(IIf(IsDBNull(oRow("SSN")), "", oRow("SSN"))))
        Return Result
    End Function

    ''' <summary>
    ''' Formats the other application's HOH, status and address from the server's result row; null
    ''' fields print as empty text or the short date of Date.MinValue.
    ''' </summary>
    Private Function FormatHOHInformation(ByRef oRow As DataRow) As String
        Dim oDS As DataSet = oRow.Table.DataSet
        Dim Result As String = ""

        Result += "HOH Name: " + IIf(IsDBNull(oRow("HOHName")), "", oRow("HOHName"))
        Result &= vbCrLf & "HOH SSN: " & FormatSSN(CStr(IIf(IsDBNull(oRow("HOHSSN")), "", oRow("HOHSSN"))))
        Result &= vbCrLf & "DOB: " & CDate(IIf(IsDBNull(oRow("HOHDOB")), Date.MinValue, oRow("HOHDOB"))).ToShortDateString
        Result &= vbCrLf & "Application Date: " & CDate(IIf(IsDBNull(oRow("dteApplication")), Date.MinValue, oRow("dteApplication"))).ToShortDateString
        Result &= vbCrLf & "Application Status" & oRow("AppStatus").ToString
        Result &= vbCrLf & "Address:"
        Result &= vbCrLf & FormatAddress(CStr(IIf(IsDBNull(oRow("HouseNmbr")), "", oRow("HouseNmbr"))), _
                                       CStr(IIf(IsDBNull(oRow("Address1")), "", oRow("Address1"))), _
                                       CStr(IIf(IsDBNull(oRow("Address2")), "", oRow("Address2"))), _
                                       CStr(IIf(IsDBNull(oRow("City")), "", oRow("City"))), _
                                       CStr(IIf(IsDBNull(oRow("State")), "", oRow("State"))), _
                                       CStr(IIf(IsDBNull(oRow("ZipCode")), "", oRow("ZipCode"))), _
                                       CStr(IIf(IsDBNull(oRow("Zip4")), "", oRow("Zip4"))))

        Return Result

    End Function

    ''' <summary>
    ''' Formats the contact block shown for hits at other agencies. Select(...)(0) expects the
    ''' agency to be among those loaded, and the CStr calls expect non-null address and phone
    ''' fields.
    ''' </summary>
    Private Function FormatAgencyInformation(ByVal AgencyKey As Integer, ByVal ApplicationDate As Date, ByVal AppStatus As String) As String
        Dim Result As String = ""

        ' Contact details come from the row of _oAgencies, loaded in the constructor with every
        ' agency, for the agency that created the application.
        Dim oRow As DataRow = _oAgencies.ObjectData.Select("AgencyKey = " & AgencyKey)(0)

        Result &= "This application was created by another agency." & vbCrLf
        Result &= "Application Date: " & ApplicationDate.ToShortDateString
        Result &= vbCrLf & "For information please contact: "
        Result += vbCrLf + oRow("EAPContact")
        Result += vbCrLf + oRow("AgencyName")
        Result &= vbCrLf & "Application Status: " & AppStatus
        Result &= vbCrLf & FormatAddress(CStr(oRow("HouseNmbr")), CStr(oRow("Address1")), CStr(oRow("Address2")), CStr(oRow("City")), CStr(oRow("State")), CStr(oRow("ZipCode")), CStr(oRow("Zip4")))
        Result &= vbCrLf & FormatPhone(CStr(oRow("PhoneArea")), CStr(oRow("PhoneNmbr")), CStr(oRow("PhoneExt")))
        Return Result

    End Function

    ''' <summary>
    ''' Builds up to three lines: street, optional second address line, then city, state and zip,
    ''' using integer lengths as conditions where non-zero means True. Example: "12", "Main St", "",
    ''' "Town", "ST", "12345", "6789" give "12 Main St" then "Town, ST  12345-6789", with two spaces
    ''' before the zip.
    ''' </summary>
    Private Function FormatAddress(Optional ByVal HouseNmbr As String = "", Optional ByVal Address1 As String = "", Optional ByVal Address2 As String = "", Optional ByVal City As String = "", Optional ByVal State As String = "", Optional ByVal ZipCode As String = "", Optional ByVal Zip4 As String = "") As String
        Dim Result As String = ""
        Result = HouseNmbr
        If Address1.Length Then
            If Result.Length Then
                Result &= " "
            End If
            Result &= Address1
        End If
        ' Address2 goes on its own line only when Address1 is present; otherwise it follows the
        ' house number directly.
        If Address2.Length Then
            If Address1.Length Then
                Result &= vbCrLf
            End If
            Result &= Address2
        End If

        If City.Length + State.Length + ZipCode.Length + Zip4.Length Then
            If Result.Length Then
                Result &= vbCrLf
            End If
            Result &= City
            If State.Length Then
                If City.Length Then
                    Result &= ", "
                End If
                Result &= State
            End If
            If ZipCode.Length Then
                If City.Length + State.Length Then
                    Result &= "  "
                End If
                Result &= ZipCode
            End If
            If Zip4.Length Then
                If ZipCode.Length Then
                    Result &= "-"
                End If
                Result &= Zip4
            End If
        End If

        Return Result
    End Function

    ''' <summary>
    ''' A seven-digit number is split 3-4 and other lengths are kept as given; "123", "4567890" and
    ''' "12" give "(123)456-7890 ext. 12". The "ext. " prefix is left out when the text built so far
    ''' already contains an x.
    ''' </summary>
    Private Function FormatPhone(Optional ByVal AreaCode As String = "", Optional ByVal PhoneNmbr As String = "", Optional ByVal Extension As String = "") As String
        Dim Result As String = ""
        If AreaCode.Length Then
            Result &= "(" & AreaCode & ")"
        End If
        If PhoneNmbr.Length Then
            If PhoneNmbr.Length = 7 Then
                Result &= PhoneNmbr.Substring(0, 3) & "-" & PhoneNmbr.Substring(3, 4)
            Else
                Result &= PhoneNmbr
            End If
        End If
        If Extension.Length Then
            If Result.Length Then
                Result &= " "
            End If
            If Result.IndexOf("x") = -1 Then
                Result &= "ext. "
            End If
            Result &= Extension
        End If
        Return Result
    End Function

    ''' <summary>
    ''' Numeric text goes through CInt and the ###-##-#### pattern, so "123456789" becomes
    ''' "123-45-6789"; non-numeric text, such as an empty string, is returned unchanged.
    ''' </summary>
    Private Function FormatSSN(ByVal SSN As String) As String
        If IsNumeric(SSN) Then
            Return Format(CInt(SSN), "###-##-####")
        Else
            Return SSN
        End If
    End Function

#End Region 'String formatters

#End Region 'Supporting Methods

End Class
