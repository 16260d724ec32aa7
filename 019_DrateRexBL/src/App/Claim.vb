' Wraps one claim DataRow of an application as an editable business object. Each property reads
' its column and substitutes a default for null. Most setters write the column, mark the object
' dirty through the inherited MarkDirty, and rerun the claim rules and the parent Claims
' collection's total rules that depend on that column. Changing the vendor, funding program, claim
' date or amount recomputes the tax through the vendor, funding and tax-rate sources given to the
' constructor, which raises TaxAmountChanged. Three DataViews over the collection's lookup tables
' are refiltered on each read, and IEditableObject support keeps a detached copy of the row so an
' edit can be rolled back.
Imports System.ComponentModel
Imports DrateRex.BL.Security
Imports DrateRex.BL.EVDELINAgency
Imports DrateRex.BL.EVDELINFundSrc
Imports DrateRex.BL.EVDELINVendors
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.ObtaTro

Namespace App

Public Class Claim
    Inherits Base
    Implements IEditableObject

    ''' <summary>
    ''' The row this object reads and writes; every property goes straight to its columns, so other
    ''' code sharing the row sees each change at once.
    ''' </summary>
    Private _oMyRow As DataRow
    ''' <summary>
    ''' Detached copy made by BeginEdit; it is Nothing outside an edit transaction.
    ''' </summary>
    Private _oBackupMyRow As DataRow
    Private _oMyApplication As Application
    Private _oMyClaimsObject As Claims
    ''' <summary>
    ''' True between BeginEdit and EndEdit/CancelEdit; it stops nested BeginEdit calls from
    ''' overwriting the backup, and it stops OnClaimsChanged from notifying the collection mid-edit.
    ''' </summary>
    Private _bTrans As Boolean = False
    ''' <summary>
    ''' A new Guid is created per instance and written into the row's UniqueKey column by the
    ''' constructor, so wrapping the same row twice gives it a new key each time. The key also tags
    ''' each rule this claim asserts.
    ''' </summary>
    Private _UniqueKey As Guid = Guid.NewGuid
    ''' <summary>
    ''' Cached agency of the current funding program; it is set in the constructor and refreshed
    ''' only by the EAPFPKey setter, so writing the row's EAPFPKey column directly leaves it stale.
    ''' </summary>
    Private _nFundAgencyKey As Integer

    ''' <summary>
    ''' Views over the collection's shared tables; only their RowFilter differs per claim, and the
    ''' Filter methods reset it on every read of the matching Possible property.
    ''' </summary>
    Private _oPossibleVendors As DataView
    Private _oPossibleFundingPrograms As DataView
    Private _oPossibleClaimTypes As DataView

    ''' <summary>
    ''' Lookup services used only by CalculateTax and two of the validators; they must be set before
    ''' any tax-affecting setter runs, because CalculateTax dereferences all three.
    ''' </summary>
    Private _oVendors As DorvaTor.VendorSource
    Private _oFundPrograms As DalvoNex.FundingSource
    Private _oTaxRates As DalvoNex.TaxRates
    ''' <summary>
    ''' Starts True, so fees are treated as stale until outside code clears the flag.
    ''' </summary>
    Private _NeedsRefreshed As Boolean = True

    ''' <summary>
    ''' Return true if the fees needs refreshed due to a tax amount changed
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property NeedsRefreshed() As Boolean
        Get
            ' Within this class only the TaxAmount setter sets the flag back to True; nothing here
            ' clears it.
            Return _NeedsRefreshed
        End Get
        Set (ByVal value As Boolean)
            _NeedsRefreshed = value
        End Set
    End Property

    ''' <summary>
    ''' The constructor dereferences oClaims and, through FilterVendors, oApp.Codes, so both must be
    ''' supplied even though they are declared Optional.
    ''' </summary>
    Public Sub New(ByRef oRow As DataRow, Optional ByRef oApp As Application = Nothing, Optional ByRef oClaims As Claims = Nothing, Optional ByRef Vendors As VendorSource = Nothing, Optional ByRef FundPrograms As FundingSource = Nothing, Optional ByRef TaxRates As TaxRates = Nothing)
        _oMyApplication = oApp
        _oMyRow = oRow
        _oMyClaimsObject = oClaims
        _oMyRow("UniqueKey") = _UniqueKey.ToString

        'Set the Fund Agency for this Claim
        _nFundAgencyKey = _oMyClaimsObject.FundPrograms.FundAgencyByKey(EAPFPKey)

        _oPossibleVendors = New DataView(_oMyClaimsObject.Vendors.ObjectData)
        _oPossibleFundingPrograms = New DataView(_oMyClaimsObject.FundPrograms.ObjectData)
        _oPossibleClaimTypes = New DataView(_oMyClaimsObject.ClaimTypes.FundClaimTypesTbl)

        FilterVendors()
        _oVendors = Vendors
        _oFundPrograms = FundPrograms
        _oTaxRates = TaxRates
    End Sub

    Public Property ClaimKey() As Integer
        Get
            ' IIf evaluates both branches before choosing one, which is harmless here because both
            ' are plain row reads; -1 is the "not set" value that OnTran, EditClaimInfoEnabled and
            ' the filters test for.
            Return IIf(IsDBNull(_oMyRow("ClaimKey")), -1, _oMyRow("ClaimKey"))
        End Get
        Set(ByVal Value As Integer)
            _oMyRow("ClaimKey") = Value
            MarkDirty()
        End Set
    End Property

    Public Property BillToAppMemberKey() As Integer
        Get
            ' Unlike most keys, a null member key reads as 0 rather than -1; IsClaimMemberInValid
            ' treats 0 as "no member chosen".
            If IsDBNull(_oMyRow("BillToAppMemberKey")) Then
                Return 0
            Else
                Return _oMyRow("BillToAppMemberKey")
            End If
        End Get
        Set(ByVal Value As Integer)
            _oMyRow("BillToAppMemberKey") = Value
            ' Member validity spans all claims of the application, so the collection revalidates
            ' after the column is written and before the object is marked dirty.
            Application.Claims.ValidateClaimMembers()
            MarkDirty()
        End Set
    End Property

    Public Property LocationKey() As Integer
        Get
            Return IIf(IsDBNull(_oMyRow("LocationKey")), -1, _oMyRow("LocationKey"))
        End Get
        Set(ByVal Value As Integer)
            _oMyRow("LocationKey") = Value
            MarkDirty()
        End Set
    End Property

    Public Property ApplicationKey() As Integer
        Get
            Return IIf(IsDBNull(_oMyRow("ApplicationKey")), -1, _oMyRow("ApplicationKey"))
        End Get
        Set(ByVal Value As Integer)
            _oMyRow("ApplicationKey") = Value
            MarkDirty()
        End Set
    End Property

    Public Property EAPVendorKey() As Integer
        Get
            Return IIf(IsDBNull(_oMyRow("EAPVendorKey")), -1, _oMyRow("EAPVendorKey"))
        End Get
        Set(ByVal Value As Integer)
            ' The change test runs before the write; a null column always counts as a change, so
            ' the first assignment always recalculates tax.
            Dim bChangedLocal As Boolean = IsDBNull(_oMyRow("EAPVendorKey")) OrElse _oMyRow("EAPVendorKey") <> Value

            _oMyRow("EAPVendorKey") = Value
            ' The display name is refreshed from the vendor table on every set, even when the key
            ' is unchanged.
            _oMyRow("VendorName") = _oMyClaimsObject.Vendors.VendorNameByKey(Value)

            ' Both vendor rules run before CalculateTax, so rule results never depend on the new
            ' tax amount.
            ValidateElectricVendorAndClaimAmount()
            ValidateVendor()

            If bChangedLocal Then CalculateTax()

            MarkDirty()
        End Set
    End Property

    Public Property EAPFPKey() As Integer
        Get
            Return IIf(IsDBNull(_oMyRow("EAPFPKey")), -1, _oMyRow("EAPFPKey"))
        End Get
        Set(ByVal Value As Integer)
            ' The change flag is captured before the funding-dependent lookups and the possible
            ' vendor reassignment below.
            Dim bChangedLocal As Boolean = IsDBNull(_oMyRow("EAPFPKey")) OrElse _oMyRow("EAPFPKey") <> Value

            _oMyRow("EAPFPKey") = Value
            _oMyRow("FundName") = _oMyClaimsObject.FundPrograms.FundNameByKey(Value)
            ' Keeps the cached agency key in step with the new program so that FundAgencyKey stays
            ' correct.
            _nFundAgencyKey = _oMyClaimsObject.FundPrograms.FundAgencyByKey(Value)

            'Add EAP Vendor if one is mapped
            Dim vendorKeyLocal As Integer = _oMyClaimsObject.FundPrograms.EAPVendor(Value, Application.ProgramYear)
            ' A return of 0 means no vendor is mapped, and the current vendor is kept. Otherwise
            ' the EAPVendorKey setter runs with its own validation and possibly its own tax
            ' calculation, before the claim type filter and the fund validations below.
            If vendorKeyLocal <> 0 Then
                Me.EAPVendorKey = vendorKeyLocal
            End If

            ' This may reset ClaimTypeCK to -1 through its setter, which reruns the claim type
            ' validations and the collection totals as a side effect of changing the program.
            FilterClaimTypes()

            ValidateFundSource()
            ValidateFundSourceMaxBenefit()
            ValidatePreviousSummerFillCheck()
            ValidateApplicationDateClaimType()
            ValidateCrisisClaimConnectStatus()

            _oMyApplication.Claims.ValidateEmergencyFunds()
            _oMyApplication.Validator.StatusChanged()

            ' If the vendor assignment above already recalculated tax, this recalculates it again
            ' with the same inputs.
            If bChangedLocal Then CalculateTax()
            MarkDirty()
        End Set
    End Property

    Public Property ClaimTypeCK() As Integer
        Get
            Return IIf(IsDBNull(_oMyRow("ClaimTypeCK")), -1, _oMyRow("ClaimTypeCK"))
        End Get
        Set(ByVal Value As Integer)
            _oMyRow("ClaimTypeCK") = Value
            MarkDirty()
            ' Choosing the air-conditioner type forces a unit count of 1 before
            ' ValidateFansAndAirCon runs below, so that rule passes right after the type is
            ' picked.
            If Value = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeAirCon) Then
                _oMyRow("UnitCount") = 1
                _oMyApplication.ShouldCheckPrevAirCon = True
            End If

            If _oMyApplication.IsEAPEnabled And Not IsDBNull(Value) Then
                ' Applies the amount only for the literal keys 56 and 4. ProgramYear is compared
                ' to a string literal, and the amount goes through the ClaimAmount setter, so its
                ' validations and tax calculation also run here.
                If Value = 56 And EAPFPKey = 4 Then
                    If _oMyApplication.ProgramYear < "2014" Then
                        ClaimAmount = 50
                    Else
                        ClaimAmount = 75
                    End If
                End If
            End If

            ' Order matters less than coverage: the claim's own rules run first, then the
            ' collection-wide totals that include this claim's type, then the household
            ' heat-source check.
            ValidateElectricVendorAndClaimAmount()
            ValidateFansAndAirCon()
            ValidateClaimType()
            ValidatePreviousSummerFillCheck()
            ValidateClaimAmount()
            _oMyApplication.Claims.ValidateHeatingWithElectricClaims()
            _oMyApplication.Claims.ValidateTotalClaimAmount()
            _oMyApplication.Claims.ValidateTotalCrisisClaimAmount()
            _oMyApplication.Claims.ValidateTotalRegularClaimAmount()
            _oMyApplication.Claims.ValidateEmergencyFunds()
            _oMyApplication.Claims.ValidateTotalDollarsUsed()
            _oMyApplication.Validator.ValidateInoperableHeatSource()
            ' Only the electric and heating fuel types trigger the household inclusion check;
            ' other types skip it.
            If Value = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeElectric) Then
                _oMyApplication.Validator.ValidateElecIncl(Me)
            ElseIf Value = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeHeatingFuel) Then
                _oMyApplication.Validator.ValidateHeatIncl(Me)
            End If
            ' The vendor list narrows to electric vendors when the type becomes electric, so the
            ' filter is redone after the type is stored.
            FilterVendors()
        End Set
    End Property

    Public Property ClaimStatusCK() As Integer
        Get
            Return IIf(IsDBNull(_oMyRow("ClaimStatusCK")), -1, _oMyRow("ClaimStatusCK"))
        End Get
        Set(ByVal Value As Integer)
            _oMyRow("ClaimStatusCK") = Value
            ' The crisis rule depends on the status, so it is reasserted before marking dirty.
            ValidateCrisisClaimConnectStatus()
            MarkDirty()
        End Set
    End Property

    Public Property UserKey() As Integer
        Get
            Return IIf(IsDBNull(_oMyRow("UserKey")), -1, _oMyRow("UserKey"))
        End Get
        Set(ByVal Value As Integer)
            _oMyRow("UserKey") = Value
            MarkDirty()
        End Set
    End Property

    Public Property BillToFirstName() As String
        Get
            Return IIf(IsDBNull(_oMyRow("BillToFirstName")), "", _oMyRow("BillToFirstName"))
        End Get
        Set(ByVal Value As String)
            _oMyRow("BillToFirstName") = Value
            MarkDirty()
        End Set
    End Property

    Public Property BillToLastName() As String
        Get
            Return IIf(IsDBNull(_oMyRow("BillToLastName")), "", _oMyRow("BillToLastName"))
        End Get
        Set(ByVal Value As String)
            _oMyRow("BillToLastName") = Value
            MarkDirty()
        End Set
    End Property

    Public Property IsLandLord() As Boolean
        Get
            ' Reading this property can change the row: a null is replaced with False, which
            ' changes the row's stored value.
            If IsDBNull(_oMyRow("IsLandLord")) Then _oMyRow("IsLandLord") = False
            Return _oMyRow("IsLandLord")
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("IsLandLord") = Value
            ' Assigning 0 goes through the BillToAppMemberKey setter, which already validates the
            ' members and marks the object dirty; the calls below repeat that, with the on-hold
            ' check added.
            If Value Then BillToAppMemberKey = 0
            Application.Claims.ValidateClaimMembers()
            Application.Claims.ValidateOnHoldClaims()
            MarkDirty()
        End Set
    End Property

    Public Property AccountNmbr() As String
        Get
            Dim sAcctNmbr As String
            sAcctNmbr = IIf(IsDBNull(_oMyRow("AccountNmbr")), "", _oMyRow("AccountNmbr"))
            ' The raw column keeps any spaces; only the returned value is trimmed, so
            ' ValidateAccountNumber sees the trimmed text.
            Return sAcctNmbr.Trim()
        End Get
        Set(ByVal Value As String)
            _oMyRow("AccountNmbr") = Value
            MarkDirty()
            ' For any non-empty value, including one with a comma, the application is asked to
            ' check previous claims by account number. An empty string leaves the flag as it was.
            If Value <> "" Or Value.IndexOf(",") > -1 Then
                _oMyApplication.ShouldCheckPrevClaimAcctNmbr = True
            End If
            ValidateAccountNumber()
        End Set
    End Property

    Public Property PremiseCode() As String
        Get
            Return IIf(IsDBNull(_oMyRow("PremiseCode")), "", _oMyRow("PremiseCode"))
        End Get
        Set(ByVal Value As String)
            _oMyRow("PremiseCode") = Value
            MarkDirty()
        End Set
    End Property

    Public Property dteClaim() As Date
        Get
            ' A null date reads as a fixed early sentinel date rather than failing, so date-based
            ' rules still get a value to compare.
            Return IIf(IsDBNull(_oMyRow("dteClaim")), #1/1/1900#, _oMyRow("dteClaim"))
        End Get
        Set(ByVal Value As Date)
            Dim bChangedLocal As Boolean = IsDBNull(_oMyRow("dteClaim")) OrElse _oMyRow("dteClaim") <> Value

            _oMyRow("dteClaim") = Value

            ' The maximum-benefit rule is rerun and tax is recalculated when the date changes,
            ' because CalculateTax looks up the rate by claim date.
            ValidateFundSourceMaxBenefit()
            If bChangedLocal Then CalculateTax()

            MarkDirty()
        End Set
    End Property

    Public Property ClaimAmount() As Double
        Get
            Return IIf(IsDBNull(_oMyRow("ClaimAmount")), 0, _oMyRow("ClaimAmount"))
        End Get
        Set(ByVal Value As Double)
            ' The comparison reads the row before the write; for example, setting 100 when 100 is
            ' stored skips the tax recalculation but still reruns every validation below.
            Dim bChangedLocal As Boolean = IsDBNull(_oMyRow("ClaimAmount")) OrElse Value <> _oMyRow("ClaimAmount")

            _oMyRow("ClaimAmount") = Value

            ' The amount feeds both this claim's rules and the collection's totals, so every
            ' dependent rule is rerun before tax and the dirty flag.
            ValidateElectricVendorAndClaimAmount()
            ValidateFundSourceMaxBenefit()
            ValidateClaimAmount()
            _oMyApplication.Claims.ValidateTotalClaimAmount()
            _oMyApplication.Claims.ValidateTotalCrisisClaimAmount()
            _oMyApplication.Claims.ValidateTotalRegularClaimAmount()
            _oMyApplication.Claims.ValidateEmergencyFunds()
            _oMyApplication.Claims.ValidateTotalDollarsUsed()
            ValidatePreviousSummerFillCheck()
            _oMyApplication.Claims.ValidateHeatingWithElectricClaims()
            _oMyApplication.Claims.ValidateNegativeClaims()
            _oMyApplication.Claims.ValidateOnHoldClaims()
            _oMyApplication.Validator.ValidateInoperableHeatSource()

            If bChangedLocal Then CalculateTax()
            MarkDirty()
        End Set
    End Property

    Public Property UnitCount() As Integer
        Get
            Return IIf(IsDBNull(_oMyRow("UnitCount")), 0, _oMyRow("UnitCount"))
        End Get
        Set(ByVal Value As Integer)
            _oMyRow("UnitCount") = Value
            MarkDirty()
            ' Reruns only the unit count rule; unlike ClaimAmount, no collection totals depend on
            ' the count.
            ValidateFansAndAirCon()
        End Set
    End Property

    Public Property VendorName() As String
        Get
            Return IIf(IsDBNull(_oMyRow("VendorName")), "", _oMyRow("VendorName"))
        End Get
        Set(ByVal Value As String)
            ' Written without MarkDirty; the key setters normally fill the name, so setting it
            ' alone does not flag the object as changed.
            _oMyRow("VendorName") = Value
        End Set
    End Property

    Public Property FundName() As String
        Get
            Return IIf(IsDBNull(_oMyRow("FundName")), "", _oMyRow("FundName"))
        End Get
        Set(ByVal Value As String)
            _oMyRow("FundName") = Value
        End Set
    End Property

    Public ReadOnly Property FundAgencyKey() As Integer
        Get
            Return _nFundAgencyKey
        End Get
    End Property

    Public Property dtePaid() As String
        Get
            ' Payment date is kept as text; an empty string means unpaid, which is what Paid
            ' tests.
            Return IIf(IsDBNull(_oMyRow("dtePaid")), "", _oMyRow("dtePaid"))
        End Get
        Set(ByVal Value As String)
            _oMyRow("dtePaid") = Value
        End Set
    End Property

    Public Property TransmittalKey() As Integer
        Get
            Return IIf(IsDBNull(_oMyRow("TransmittalKey")), -1, _oMyRow("TransmittalKey"))
        End Get
        Set(ByVal Value As Integer)
            ' Not marked dirty, and OnTran, EditClaimInfoEnabled and RemoveClaimButtonEnabled all
            ' read this key.
            _oMyRow("TransmittalKey") = Value
        End Set
    End Property

    Public Property TransmittalNmbr() As String
        Get
            Return IIf(IsDBNull(_oMyRow("TransmittalNmbr")), "", _oMyRow("TransmittalNmbr"))
        End Get
        Set(ByVal Value As String)
            _oMyRow("TransmittalNmbr") = Value
        End Set
    End Property

    Public Property Application() As Application
        Get
            Return _oMyApplication
        End Get
        Set(ByVal Value As Application)
            _oMyApplication = Value
        End Set
    End Property

    Public ReadOnly Property UniqueKey() As String
        Get
            ' Returns the Guid text written by the constructor; reading the column directly means
            ' a replaced MyRow may give a different key than _UniqueKey.
            Return _oMyRow("UniqueKey")
        End Get
    End Property

    Public Property MyRow() As DataRow
        Get
            Return _oMyRow
        End Get
        Set(ByVal Value As DataRow)
            _oMyRow = Value
        End Set
    End Property

    ''' <summary>
    ''' Raised by the TaxAmount setter after the row and the refresh flag are updated, so handlers
    ''' see the new amount.
    ''' </summary>
    Public Event TaxAmountChanged As EventHandler

    Public Property TaxAmount() As Double
        Get
            If IsDBNull(_oMyRow("TaxAmount")) Then _oMyRow("TaxAmount") = 0.0
            Return _oMyRow("TaxAmount")
        End Get
        Set(ByVal Value As Double)
            ' HasTaxAmount is derived on each write; for example, 0.0 stores False and 3.25 stores
            ' True.
            _oMyRow("HasTaxAmount") = (Value <> 0.0)
            _oMyRow("TaxAmount") = Value
            _NeedsRefreshed = True
            RaiseEvent TaxAmountChanged(Me, New EventArgs)
        End Set
    End Property

    Public ReadOnly Property dteFiscal() As String
        Get
            Return IIf(IsDBNull(_oMyRow("dteFiscal")), "", _oMyRow("dteFiscal"))
        End Get
    End Property

    Public Property IsPOA() As Boolean
        Get
            If IsDBNull(_oMyRow("IsPOA")) Then Return False
            Return _oMyRow("IsPOA")
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("IsPOA") = Value
            Application.Claims.ValidateClaimMembers()
        End Set
    End Property

    Public Property IsThirdParty() As Boolean
        Get
            If IsDBNull(_oMyRow("IsThirdParty")) Then Return False
            Return _oMyRow("IsThirdParty")
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("IsThirdParty") = Value
            Application.Claims.ValidateClaimMembers()
        End Set
    End Property

    Public ReadOnly Property EditClaimInfoEnabled() As Boolean
        Get
            Dim b As Boolean = False
            If _oMyApplication.IsEAPEnabled Then
                ' Editable only when EAP is enabled, no transmittal key is set and no paid date is
                ' set; for example, TransmittalKey 12 or any paid date makes this False.
                b = Not (TransmittalKey <> -1 Or dtePaid <> "")
            End If
            Return b
        End Get
    End Property

    Public ReadOnly Property RemoveClaimButtonEnabled() As Boolean
        Get
            Dim b As Boolean
            b = _oMyApplication.CanClickEAPButtons
            ' A transmittal-linked claim also needs the edit-or-remove-with-transmittal permission
            ' on top of the general button permission.
            If b AndAlso TransmittalKey <> -1 Then b = oUser.CanDoThis(RIAAIdentity.RIAAFunctions.ApplicationsClaimsEditOrRemoveWithTransmittal)
            Return b
        End Get
    End Property

    Public ReadOnly Property ReadOnlyInfo() As Boolean
        Get
            ' The checks run in order: paid, then sent to fiscal, then on a transmittal without
            ' permission; any one makes the claim read-only. With EAP disabled the claim is always
            ' read-only.
            If _oMyApplication.IsEAPEnabled Then
                'Check for claim Paid
                If Paid Then Return True
                'Check if claim had SentToFiscal
                If SentFiscal Then Return True
                'Check Ontran Status
                If OnTran Then
                    'Check permissions
                    If Not HasPerm Then
                        Return True
                    End If
                End If
                Return False
            End If
            Return True
        End Get
    End Property

    Public ReadOnly Property Enabled() As Boolean
        Get
            Return Not ReadOnlyInfo
        End Get
    End Property

    Public ReadOnly Property Paid() As Boolean
        Get
            Return dtePaid <> ""
        End Get
    End Property

    Public ReadOnly Property SentFiscal() As Boolean
        Get
            Return dteFiscal <> ""
        End Get
    End Property

    Public ReadOnly Property HasPerm() As Boolean
        Get
            Return (oUser.CanDoThis(RIAAIdentity.RIAAFunctions.ApplicationsClaimsEditOrRemoveWithTransmittal))
        End Get
    End Property

    Public ReadOnly Property OnTran() As Boolean
        Get
            Return (TransmittalKey > -1)
        End Get
    End Property

    Public ReadOnly Property PossibleVendors() As DataView
        Get
            FilterVendors()
            ' The view is refiltered on each read, so it reflects the current claim type; callers
            ' bound to the same view see the filter change.
            Return _oPossibleVendors
        End Get
    End Property

    Public ReadOnly Property PossibleFundingPrograms() As DataView
        Get
            FilterFundingSources()
            Return _oPossibleFundingPrograms
        End Get
    End Property

    Public ReadOnly Property PossibleClaimTypes() As DataView
        Get
            FilterClaimTypes()
            Return _oPossibleClaimTypes
        End Get
    End Property

    ''' <summary>
    ''' Copies every writable column into a detached row from the same table; read-only columns are
    ''' skipped because they could not be restored anyway.
    ''' </summary>
    Public Sub BeginEdit() Implements System.ComponentModel.IEditableObject.BeginEdit
        If Not _bTrans Then
            _oBackupMyRow = _oMyRow.Table.NewRow()
            For Each oCol As DataColumn In _oMyRow.Table.Columns
                If Not oCol.ReadOnly Then _oBackupMyRow(oCol) = _oMyRow(oCol)
            Next
            _bTrans = True
        End If
    End Sub

    Public Sub CancelEdit() Implements System.ComponentModel.IEditableObject.CancelEdit
        If _bTrans Then
            ' Restores values by writing the row directly, so no setter logic, validation, tax
            ' calculation or MarkDirty runs on rollback.
            For Each oCol As DataColumn In _oMyRow.Table.Columns
                If Not oCol.ReadOnly Then _oMyRow(oCol) = _oBackupMyRow(oCol)
            Next
            _oBackupMyRow = Nothing
            _bTrans = False
        End If
    End Sub

    Public Sub EndEdit() Implements System.ComponentModel.IEditableObject.EndEdit
        If _bTrans Then
            ' Committing only drops the backup; the row already holds the edited values.
            _oBackupMyRow = Nothing
            _bTrans = False
        End If
    End Sub

    Private Sub Claim_IsDirtyChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.IsDirtyChanged
        ' Any change to this claim's dirty state, raised by the base class, flags the whole
        ' application as changed.
        _oMyApplication.HasChanges = True
    End Sub

    Private Sub OnClaimsChanged()
        ' Notifications are held back during an edit transaction and skipped when no application
        ' is attached.
        If Not _bTrans And Not _oMyApplication Is Nothing Then _oMyApplication.Claims.ClaimChanged(Me)
    End Sub

    Private Function GetClaimInformation() As String
        ' Begins with two line breaks so the block can be appended straight after a rule's message
        ' text.
        Dim sInfo As String = vbCrLf & vbCrLf
        sInfo += "Claim Information:" & vbCrLf
        sInfo += "Claim Date: " & dteClaim.ToShortDateString & vbCrLf
        sInfo += "Funding Source: " & FundName & vbCrLf
        sInfo += "Claim Amount: " & ClaimAmount.ToString & vbCrLf
        sInfo += "Vendor: " & VendorName & vbCrLf

        Return sInfo
    End Function

    Private Sub FilterVendors()
        ' Electric claims should only be allowed to be linked to electric vendor
        If Me.ClaimTypeCK = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeElectric) Then
            ' Electric claims see only vendors that are both electric and active; every other type
            ' sees all active vendors.
            _oPossibleVendors.RowFilter = "IsElectric = True And IsActive = True"
        Else
            _oPossibleVendors.RowFilter = "IsActive = True"
        End If
    End Sub

    Private Sub FilterFundingSources()
        ' Any approved or denied status on the three application types switches off the
        ' agency-restricted list.
        Dim bShowNormal As Boolean = True  ' show only normal funding sources, active or in use
        If _oMyApplication.EAPStatus = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusApproved) _
                Or _oMyApplication.EAPStatus = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusDenied) Then
            bShowNormal = False
        End If
        If _oMyApplication.SummerCoolStatus = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.SummerCoolAppStatusDenied) _
                Or _oMyApplication.SummerCoolStatus = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.SummerCoolAppStatusApproved) Then
            bShowNormal = False
        End If
        If _oMyApplication.SummerFillStatus = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.SummerFillAppStatusApproved) _
        Or _oMyApplication.SummerFillStatus = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.SummerFillAppStatusDenied) Then
            bShowNormal = False
        End If
        Dim strFundFilter As String = ""
        If bShowNormal Then
            ' the filter should only include funds for the agency that acts for the current user
            strFundFilter = "AgencyKey = " & oUser.ActAsAgencyKey.ToString & " AND IsActive = True"
            If _oMyClaimsObject.ClaimCount > 0 Then
                strFundFilter += String.Format(" OR EAPFPKey IN ({0})", Me.ExistingClaimsFundProgs)
            End If
        End If
        ' A decided application falls back to all active programs of any agency.
        If strFundFilter.Length = 0 Then
            strFundFilter = "IsActive = True"
        End If

        _oPossibleFundingPrograms.RowFilter = strFundFilter
    End Sub

    Private Sub FilterClaimTypes()
        Dim oTempRow As DataRowView = Nothing
        Dim bHasClaimType As Boolean = False
        Try
            ' With no program set the filter is "EAPFPKey = -1". That normally matches no rows, so
            ' any set claim type is then reset.
            _oPossibleClaimTypes.RowFilter = "EAPFPKey = " & Me.EAPFPKey.ToString
            For Each oTempRow In _oPossibleClaimTypes
                If oTempRow.Row("ClaimTypeCK") = Me.ClaimTypeCK Then
                    bHasClaimType = True
                End If
            Next

            ' A claim type already at -1 is left alone, which stops the reset from repeating
            ' through the ClaimTypeCK setter.
            If Not (bHasClaimType) AndAlso Me.ClaimTypeCK <> -1 Then
                ' reset claim type, because the ct does not exist for the selected fp
                Me.ClaimTypeCK = -1
                If oTempRow IsNot Nothing Then oTempRow.EndEdit()
            End If
        Finally
            If Not (oTempRow Is Nothing) Then
                oTempRow = Nothing
            End If
        End Try
    End Sub

    Private Function ExistingClaimsFundProgs() As String
        Dim RetFPKeys As String = ""
        For Each Claim As Claim In _oMyClaimsObject
            ' Builds a comma-separated key list such as "3,5" for the IN clause. Every claim in
            ' the collection is included, with -1 for one that has no program, and duplicates are
            ' kept.
            RetFPKeys = RetFPKeys & IIf(RetFPKeys <> "", ",", "") & Claim.EAPFPKey.ToString
        Next

        Return RetFPKeys
    End Function

    Public Sub CalculateTax()
        Dim bAllowTax As Boolean = False
        Dim fTaxPercentage As Single = 0

        ' Tax applies only when both the vendor and the funding program allow it. Otherwise the
        ' rate stays 0 and the stored tax becomes 0, which also clears HasTaxAmount.
        bAllowTax = _oVendors.AllowTaxAmountVendorByKey(EAPVendorKey)

        If bAllowTax Then bAllowTax = _oFundPrograms.AllowTaxAmountByKey(EAPFPKey)

        If bAllowTax Then fTaxPercentage = _oTaxRates.TaxRateByDate(dteClaim)

        ' For example, a claim amount of 250.55 at a rate of 0.06 gives 15.033, which rounds to
        ' 15.03. Math.Round uses banker's rounding at exact midpoints.
        TaxAmount = Math.Round(ClaimAmount * fTaxPercentage, 2)
    End Sub

    ''' <summary>
    ''' Reruns only this claim's rules plus the application status check; the collection-wide totals
    ''' rules that the setters trigger are not included.
    ''' </summary>
    Public Sub ValidateAll()
        'Call all Required validations
        ValidateElectricVendorAndClaimAmount()
        ValidateFundSourceMaxBenefit()
        ValidateFansAndAirCon()
        ValidateVendor()
        ValidateClaimType()
        ValidateFundSource()
        ValidatePreviousSummerFillCheck()
        ValidateApplicationDateClaimType()
        ValidateAccountNumber()
        ValidateClaimAmount()
        ValidateCrisisClaimConnectStatus()
        _oMyApplication.Validator.StatusChanged()
    End Sub

    Public Function IsClaimMemberInValid() As Boolean
        Dim bInvalid As Boolean = True
        ' The three bill-to flags, or a claim dated on or before a fixed cutoff, exempt the claim.
        ' Otherwise a nonzero member key must match an over-18 member, and a key of 0 stays
        ' invalid.
        If (IsLandLord OrElse IsPOA OrElse IsThirdParty OrElse dteClaim <= #10/27/2011#) Then
            bInvalid = False
        ElseIf (BillToAppMemberKey <> Nothing) Then
            For Each mbr As App.Members.MemberOver18 In _oMyApplication.Members.MembersOver18
                If (BillToAppMemberKey = mbr.AppMemberKey) Then
                    bInvalid = False
                    Exit For
                End If
            Next
        End If

        Return bInvalid
    End Function

    Private Sub ValidateElectricVendorAndClaimAmount()
        'Verify that the vendor selected is an electric vendor if the claim is a Crisis electric claim
        Dim bInvalidElectricVendor As Boolean
        Dim bInvalidElectricClaimAdderAmt As Boolean
        Dim bInvalidElectricClaimAdderAmtHigh As Boolean
        ' Flags an electric claim whose vendor is not marked as electric, whatever the funding
        ' program.
        bInvalidElectricVendor = ((Not _oMyClaimsObject.Vendors.IsElectricVendorByKey(Me.EAPVendorKey)) And (Me.ClaimTypeCK = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeElectric)))
        ' The minimum rule covers amounts from 0 up to, but not including, the adder. For example,
        ' with an adder of 150, an amount of 120 is flagged, while 150 and -10 are not.
        bInvalidElectricClaimAdderAmt = ((Me.ClaimAmount < oUser.ProgramElectricAdder) And Me.ClaimAmount >= 0 And (Me.ClaimTypeCK = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeElectric)) And Me.EAPFPKey = _oMyClaimsObject.FundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.Regular))

        ' For the years in the first Case only the Regular program counts. Later years add
        ' EmergencyRegular, and households heating with electricity are never flagged for
        ' exceeding the adder.
        Select Case _oMyApplication.ProgramYear
            Case "2013", "2014"
                bInvalidElectricClaimAdderAmtHigh = ((Me.ClaimAmount > oUser.ProgramElectricAdder) And (Me.ClaimTypeCK = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeElectric)) And ((Me.EAPFPKey = _oMyClaimsObject.FundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.Regular))) And (Not (_oMyApplication.HeatFuelType = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeElectric))))
            Case Else
                bInvalidElectricClaimAdderAmtHigh = ((Me.ClaimAmount > oUser.ProgramElectricAdder) And (Me.ClaimTypeCK = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeElectric)) And ((Me.EAPFPKey = _oMyClaimsObject.FundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.Regular)) Or (Me.EAPFPKey = _oMyClaimsObject.FundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.EmergencyRegular))) And (Not (_oMyApplication.HeatFuelType = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeElectric))))
        End Select
        _oMyApplication.AssertRule("Invalid electric vendor on claim.", bInvalidElectricVendor, False, False, "The vendor selected for the electric claim is not eligible to receive Electricity payments. Please select a vendor that has been marked as able to receive electric payments or mark the current vendor accordingly in the Vendor Maintenance Screen." & Me.GetClaimInformation, _UniqueKey.ToString)
        'If the claim amount for electric is below, the minimum claim amount then throw a warning.

        _oMyApplication.AssertRule("Invalid Minimum electric claim amount." _
                & "Claim below $" & oUser.ProgramElectricAdder.ToString & ".", bInvalidElectricClaimAdderAmt And Not (_oMyApplication.EAPStatus = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.EAPStatusOnHold)), True, True, "The minimum amount for an Electric claim is $" & oUser.ProgramElectricAdder.ToString & "." & Me.GetClaimInformation, _UniqueKey.ToString)

        'If the claim amount for electric is above, the max claim amount then throw a warning.
        _oMyApplication.AssertRule("Invalid Maximum electric claim amount." _
                & " Claim exceeds $" & oUser.ProgramElectricAdder.ToString & ".", bInvalidElectricClaimAdderAmtHigh, True, True, "The maximum amount for an Electric claim for a household that is not all electric is $" & oUser.ProgramElectricAdder.ToString & "." & Me.GetClaimInformation, _UniqueKey.ToString)
    End Sub

    Private Sub ValidateFundSourceMaxBenefit()
        'verify that the maximum benefit for the funding source is not being exceeded
        Dim nMaxBenefitAmount As Double
        ' The maximum comes from the current program and program year; for example, with a maximum
        ' of 500, an amount of 500 passes and 500.01 is flagged.
        nMaxBenefitAmount = _oMyClaimsObject.FundPrograms.FundProgramMaxBenefit(Me.EAPFPKey, _oMyApplication.ProgramYear)
        ' Users holding the max-benefit override permission get a different fourth argument for
        ' this rule.
        _oMyApplication.AssertRule("Fund program maximum benefit exceeded on claim.", Me.ClaimAmount > nMaxBenefitAmount, True, oUser.CanDoThis(RIAAIdentity.RIAAFunctions.ApplicationsClaimsMaxBenefitOverride),
                                  "This Claim has exceeded the Maximum Benefit allowable for this Fund Program. The current Maximum Benefit for this funding source is $" & nMaxBenefitAmount.ToString & Me.GetClaimInformation, _UniqueKey.ToString)
    End Sub

    Private Sub ValidateFansAndAirCon()
        Dim bMissingAirConCount As Boolean
        ' A count of zero or less is flagged only for the two summer unit types; other types
        ' ignore UnitCount.
        bMissingAirConCount = ((Me.ClaimTypeCK = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeAirCon)) And (Me.UnitCount <= 0))
        Dim bMissingFanCount As Boolean
        bMissingFanCount = ((Me.ClaimTypeCK = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeFans)) And (Me.UnitCount <= 0))

        _oMyApplication.AssertRule("Invalid unit count of number of Air Conditioners for Claim.", bMissingAirConCount, True, False, "Claim Type of Summer Cool - Air Conditioners was selected but the unit count of the number of Air Conditioners installed is less than 1.  Please enter the number of Air Conditioners installed or change the Claim Type." & Me.GetClaimInformation, _UniqueKey.ToString)

        _oMyApplication.AssertRule("Invalid unit count of number of Fans for Claim.", bMissingFanCount, True, False, "Claim Type of Summer Cool - Fans was selected but the unit count of the number of Fans installed is less than 1.  Please enter the number of Fans installed or change the Claim Type." & Me.GetClaimInformation, _UniqueKey.ToString)

    End Sub

    Private Sub ValidateVendor()
        Dim bNoVendor As Boolean
        bNoVendor = Not (_oMyClaimsObject.Vendors.IsValidVendorByKey(Me.EAPVendorKey))
        _oMyApplication.AssertRule("Invalid vendor selected on Claim.", bNoVendor, False, False, "A valid vendor must be selected for each claim.  Please select a valid vendor from the Vendor drop down list." & Me.GetClaimInformation, _UniqueKey.ToString)
    End Sub

    Private Sub ValidateClaimType()
        Dim bNoClaimType As Boolean
        ' -1 (unset) and 0 both count as no claim type.
        bNoClaimType = (Me.ClaimTypeCK <= 0)
        _oMyApplication.AssertRule("Invalid claim type selected for claim.", bNoClaimType, False, False, "A valid claim type must be selected for each claim.  Please select a valid claim type from the Claim Type drop down list." & Me.GetClaimInformation, _UniqueKey.ToString)
    End Sub

    Private Sub ValidateFundSource()
        Dim bNoFund As Boolean
        bNoFund = Not (_oMyClaimsObject.FundPrograms.IsValidFundSrcByKey(Me.EAPFPKey))
        _oMyApplication.AssertRule("Invalid fund source on Claim.", bNoFund, False, False, "A valid funding source must be selected for each claim.  Please select a valid funding source from the Funding Source drop down list." & Me.GetClaimInformation, _UniqueKey.ToString)
    End Sub

    Friend Sub ValidatePreviousSummerFillCheck()
        'verify that the heat application does not have a summer fill claim processed
        'for the previous year (based on SSN).  If there is a summer fill claim from the previous
        'year (based on SSN), then don't allow another heating benefit.

        'if EAP status is XF then it is an all elec home heating is in this case
        If Me.Application.EAPStatus = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.EAPStatusOnHold) Then
            Return
        End If

        Dim bPreviousSummerFillCheck As Boolean
        Select Case _oMyApplication.ProgramYear
            Case "2013", "2014"
                ' Flags a heating fuel claim under a Regular program (or EmergencyRegular outside
                ' the first Case's years) when a previous summer fill exists and the amount is
                ' above 200; an amount of exactly 200 passes.
                bPreviousSummerFillCheck = ((Me.ClaimTypeCK = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeHeatingFuel)) And (Me.EAPFPKey = _oMyClaimsObject.FundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.Regular))) And _oMyApplication.PreviousSummerFill > 0 And Me.ClaimAmount > 200
            Case Else
                bPreviousSummerFillCheck = ((Me.ClaimTypeCK = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeHeatingFuel)) And ((Me.EAPFPKey = _oMyClaimsObject.FundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.Regular)) Or (Me.EAPFPKey = _oMyClaimsObject.FundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.EmergencyRegular)))) And _oMyApplication.PreviousSummerFill > 0 And Me.ClaimAmount > 200
        End Select
        _oMyApplication.AssertRule("Invalid claim amount on Claim.", bPreviousSummerFillCheck, True, True, "You have entered a regular heating claim, and this client has a summer fill claim (based on SSN) for last year.  This client is not eligible for regular heating this year." & Me.GetClaimInformation, _UniqueKey.ToString)

    End Sub

    Public Sub ValidateCrisisClaimConnectStatus()
        'verify that Crisis claims can only be made on an account in disconnect status
        Dim bCrisisClaimCheck, bBudgetBillingCheck As Boolean
        bCrisisClaimCheck = False
        ' Only the disconnect status satisfies the rule; any other status, including unset, leaves
        ' the check False.
        If Me.ClaimStatusCK = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimDisconnect) Then
            bCrisisClaimCheck = True
        End If
        bBudgetBillingCheck = _oMyApplication.BudgetBilling
        ' Flags only crisis-funded claims on budget billing accounts, for program years after the
        ' literal in the condition. Supervisors and super users get a different fourth argument,
        ' and an empty key is passed instead of the claim's UniqueKey.
        _oMyApplication.AssertRule("Invalid Crisis claim while not marked in 'Disconnect' status", Not bCrisisClaimCheck AndAlso bBudgetBillingCheck AndAlso _oMyApplication.ProgramYear > 2013 AndAlso EAPFPKey = _oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.Crisis), True, _
                                      oUser.IsSupervisor Or oUser.IsSuperUser, "A Crisis claim cannot be made on a budget billing account unless it is in disconnect status", "")

    End Sub

    Friend Sub ValidateApplicationDateClaimType()
        'verify that the correct claim types are allowed on claims, because the application date can limit the type of claims possible.
        Dim bApplicationDateClaimTypeCheck As Boolean
        Select Case _oMyApplication.ProgramYear
            Case "2014"
                ' The window starts in July here but in June in the other cases. For example, a
                ' claim dated in August of year Y under program year Y+1 passes, while the same
                ' claim under program year Y is flagged.
                bApplicationDateClaimTypeCheck = (Month(Me.dteClaim) >= Codes.Months.July AndAlso Month(Me.dteClaim) <= Codes.Months.September AndAlso _oMyApplication.ProgramYear <> Year(Me.dteClaim) + 1 AndAlso (EAPFPKey = _oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.Regular) OrElse Me.EAPFPKey = _oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.Crisis)))
            Case "2013"
                bApplicationDateClaimTypeCheck = (Month(Me.dteClaim) >= Codes.Months.June AndAlso Month(Me.dteClaim) <= Codes.Months.September AndAlso _oMyApplication.ProgramYear <> Year(Me.dteClaim) + 1 AndAlso (EAPFPKey = _oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.Regular) OrElse Me.EAPFPKey = _oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.Crisis)))
            Case Else
                bApplicationDateClaimTypeCheck = (Month(Me.dteClaim) >= Codes.Months.June AndAlso Month(Me.dteClaim) <= Codes.Months.September AndAlso _oMyApplication.ProgramYear <> Year(Me.dteClaim) + 1 AndAlso (EAPFPKey = _oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.Regular) OrElse Me.EAPFPKey = _oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.EmergencyRegular) OrElse Me.EAPFPKey = _oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.Crisis) OrElse Me.EAPFPKey = _oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.EmergencyCrisis)))
        End Select

        ' Super users, supervisors and members of the named role never have this rule asserted for
        ' them.
        If Not (oUser.IsSuperUser Or oUser.IsSupervisor) And Not oUser.IsInRole("REOC") Then
            _oMyApplication.AssertRule("Invalid claim type on Claim.", bApplicationDateClaimTypeCheck, True, False, "The application date for this client is after June 1, so the client is only eligible for summer claims (summer cool and summer fill)." & Me.GetClaimInformation, _UniqueKey.ToString)
        End If
    End Sub

    Private Sub ValidateAccountNumber()
        Dim bInvalidAccountNumber As Boolean
        ' A comma anywhere in the trimmed number invalidates it; for example, "123,45" is flagged.
        bInvalidAccountNumber = (Me.AccountNmbr.IndexOf(",") > -1)
        _oMyApplication.AssertRule("Invalid account number on claim.", bInvalidAccountNumber, True, False, "The account number for this claim is invalid.  The account number cannot contain a comma." & Me.GetClaimInformation, _UniqueKey.ToString)
    End Sub

    Private Sub ValidateClaimAmount()
        Dim bZeroDollarClaim As Boolean
        ' Only an exact zero on an approved application is flagged; negative or nonzero amounts
        ' pass this rule.
        bZeroDollarClaim = _oMyApplication.EAPStatus = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusApproved) And Me.ClaimAmount = 0
        _oMyApplication.AssertRule("Zero dollar claim on Approved application.", bZeroDollarClaim, False, True, "This approved application contains a claim of zero dollars, this claim will appear on the Moratorium and no benefit will be granted.", _UniqueKey.ToString)
    End Sub

    ''' <summary>
    ''' Shadows hides the base Dispose, so a call through a Base-typed reference runs only the base
    ''' version and skips this cleanup.
    ''' </summary>
    Public Shadows Sub Dispose()
        _oMyRow = Nothing
        _oBackupMyRow = Nothing
        _oMyApplication = Nothing
        _oMyClaimsObject = Nothing
        ' The views are disposed and cleared; afterwards any property that reads the row fails,
        ' since _oMyRow is Nothing.
        If _oPossibleVendors IsNot Nothing Then
            _oPossibleVendors.Dispose()
            _oPossibleVendors = Nothing
        End If
        If _oPossibleFundingPrograms IsNot Nothing Then
            _oPossibleFundingPrograms.Dispose()
            _oPossibleFundingPrograms = Nothing
        End If
        If _oPossibleClaimTypes IsNot Nothing Then
            _oPossibleClaimTypes.Dispose()
            _oPossibleClaimTypes = Nothing
        End If
        MyBase.Dispose()
    End Sub
End Class

End Namespace
