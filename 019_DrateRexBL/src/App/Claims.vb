' Keeps the claims of one application as a bindable list of Claim objects, each wrapping a row of
' a shared DataTable, and checks the claim totals against the application's benefits and rules.
' The constructor or Load fills the list through LoadData, which adds the tax columns, loads the
' vendor, fund-program and claim-type lookups, and wraps each row in a Claim. AddNew builds a
' prefilled claim through NewClaim, but only after a caller arms it with ValidAddNew. The insert,
' remove and set hooks keep each claim's Application link and raise ListChanged for bound
' controls. ValidateAll runs each claim's own checks and then the collection-wide rules, which
' report through the application's AssertRule; GetPrintClaim folds the matching claims into one
' PrintClaim for printing.
Imports System.ComponentModel
Imports System.Windows.Forms
Imports DrateRex.BL.EVDELINFundSrc
Imports DrateRex.BL.EVDELINVendors
Imports DrateRex.BL.SyraBex
Imports DrateRex.BL.ObtaTro
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.Security

Namespace App

    ''' <summary>
    ''' Derives from CollectionBase, so every change made through List passes through the OnInsert,
    ''' OnRemove, OnSet and OnValidate hooks below before it is stored. It implements IBindingList
    ''' so a grid can add, edit and remove claims directly, but it offers no sorting or searching.
    ''' </summary>
    Public Class Claims
        Inherits CollectionBase
        Implements IBindingList
        Implements IDisposable

        ''' <summary>
        ''' Raised for adds, deletes, item changes and resets; OnListChanged raises it and swallows
        ''' any exception a handler throws.
        ''' </summary>
        Public Event ListChanged As ListChangedEventHandler Implements IBindingList.ListChanged
        ''' <summary>
        ''' Relays the TaxAmountChanged event of every claim wired in LoadData or NewClaim, passing
        ''' on the original sender through TaxChanged.
        ''' </summary>
        Public Event TaxAmountChanged As EventHandler
        ''' <summary>
        ''' Serves as both the rule name and the rule message in ValidateEmergencyFunds.
        ''' </summary>
        Const RULE_DENIAL_WITH_AMOUNT_AND_LIHEAP As String = "A claim exists for a utility that has a large credit for Liheap Crisis."

        ''' <summary>
        ''' The owning application: it supplies codes, benefits and status, and collects broken
        ''' rules; each claim in the list is pointed back at it.
        ''' </summary>
        Private _oMyApplication As Application

        ''' <summary>
        ''' Loaded in LoadData and handed to every Claim; CurrentAccountNmbrs also uses it to skip
        ''' self-pay vendors.
        ''' </summary>
        Private _oVendors As VendorSource = New VendorSource
        ''' <summary>
        ''' Loaded in LoadData and shared with every Claim; its KeyByInternalID lookups turn
        ''' internal IDs into the fund-program keys that all the totals compare against.
        ''' </summary>
        Private _oFundPrograms As FundingSource = New FundingSource
        ''' <summary>
        ''' The backing table whose rows the claims wrap; NewClaim appends new rows to it, and the
        ''' tax columns are added to it on load.
        ''' </summary>
        Private oMyData As DataTable = New DataTable
        ''' <summary>
        ''' Requires the thread's current principal identity to be a RIAAIdentity; any other
        ''' identity makes the cast throw when the collection is constructed.
        ''' </summary>
        Private oUser As Security.RIAAIdentity = CType(Threading.Thread.CurrentPrincipal.Identity, Security.RIAAIdentity)
        ''' <summary>
        ''' Arming flag for AddNew: AddNew creates a claim only while this flag is True and clears
        ''' it again after each call.
        ''' </summary>
        Private _bValidAddNew As Boolean = False
        ''' <summary>
        ''' Claim-type lookup, loaded in LoadData and exposed through ClaimTypes.
        ''' </summary>
        Private _oClaimTypeSetup As New ObtaTro.ClaimTypeSupport
        ''' <summary>
        ''' Tax rate source passed into every Claim that LoadData and NewClaim construct.
        ''' </summary>
        Private _oTaxRates As New TaxRates


        ''' <summary>
        ''' Typed indexer; an index outside 0 to Count-1 throws from the underlying list.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As Claim
            Get
                Return CType(List(index), Claim)
            End Get
        End Property

        ''' <summary>
        ''' Shadows the base members so that adds go through List and trigger OnValidate, OnInsert
        ''' and OnInsertComplete, which links the claim to the application and raises ItemAdded.
        ''' </summary>
        Public Shadows Function Add(ByVal value As Claim) As Integer
            Return List.Add(value)
        End Function 'Add

        Public Shadows Function IndexOf(ByVal value As Claim) As Integer
            Return List.IndexOf(value)
        End Function 'IndexOf

        ''' <summary>
        ''' Inserting at a position fires the same hooks as Add, so the ItemAdded event carries the
        ''' position where the claim was inserted.
        ''' </summary>
        Public Shadows Sub Insert(ByVal index As Integer, ByVal value As Claim)
            List.Insert(index, value)
        End Sub 'Insert

        ''' <summary>
        ''' Removes the claim and then tears it down. The Finally block runs even when List.Remove
        ''' fails, and that exception is swallowed, so the row is still deleted, the totals are
        ''' rechecked and the claim is disposed.
        ''' </summary>
        Public Shadows Sub Remove(ByVal value As Claim)

            Try

                List.Remove(value)

            Catch ex As Exception
            Finally
                ' Clears the claim's broken rules before the row is deleted, because the UniqueKey
                ' is read from the row and a deleted DataRow can no longer be read.
                Me._oMyApplication.ClearBrokenRules(CStr(value.MyRow("UniqueKey")))
                value.MyRow.Delete()
                ' The totals and the heat and electric checks are re-run because removing an
                ' amount can break or repair rules that span all the claims.
                ValidateTotalClaimAmount()
                ValidateTotalCrisisClaimAmount()
                ValidateTotalRegularClaimAmount()
                ValidateTotalDollarsUsed()
                Me._oMyApplication.Validator.ValidateElecIncl(Nothing)
                Me._oMyApplication.Validator.ValidateHeatIncl(Nothing)
                Me._oMyApplication.Validator.ValidateInoperableHeatSource()
                value.Dispose()
                value = Nothing

            End Try

        End Sub 'Remove

        Public Function Contains(ByVal value As Claim) As Boolean
            Return List.Contains(value)
        End Function 'Contains

        ''' <summary>
        ''' Runs before the list is emptied, so each claim is detached from the application while
        ''' the list can still be enumerated.
        ''' </summary>
        Protected Overrides Sub OnClear()
            Dim v As Claim
            For Each v In List
                v.Application = Nothing
            Next v
        End Sub 'OnClear

        ''' <summary>
        ''' The check compares exact types, so a subclass of Claim is rejected here just as an
        ''' unrelated type would be.
        ''' </summary>
        Protected Overrides Sub OnInsert(ByVal index As Integer, ByVal value As Object)
            If Not value.GetType().Equals(GetType(Claim)) Then
                Throw New ArgumentException("value must be of type Claim.", "value")
            End If
        End Sub 'OnInsert

        Protected Overrides Sub OnRemove(ByVal index As Integer, ByVal value As Object)
            If Not value.GetType().Equals(GetType(Claim)) Then
                Throw New ArgumentException("value must be of type Claim.", "value")
            End If
        End Sub 'OnRemove

        Protected Overrides Sub OnSet(ByVal index As Integer, ByVal oldValue As Object, ByVal newValue As Object)
            If Not newValue.GetType().Equals(GetType(Claim)) Then
                Throw New ArgumentException("newValue must be of type Claim.", "newValue")
            End If
        End Sub 'OnSet

        ''' <summary>
        ''' CollectionBase calls this on insert, set and remove; a Nothing value would throw here
        ''' because GetType is called on it.
        ''' </summary>
        Protected Overrides Sub OnValidate(ByVal value As Object)
            If Not value.GetType().Equals(GetType(Claim)) Then
                Throw New ArgumentException("value must be of type Claim.", "value")
            End If
        End Sub 'OnValidate

        ''' <summary>
        ''' Runs after the item is stored; it links the claim to the application and tells bound
        ''' controls which position was added.
        ''' </summary>
        Protected Overrides Sub OnInsertComplete(ByVal index As Integer, ByVal value As Object)
            Dim v As Claim = CType(value, Claim)
            v.Application = _oMyApplication
            OnListChanged(New ListChangedEventArgs(ListChangedType.ItemAdded, index))
        End Sub 'OnInsertComplete

        ''' <summary>
        ''' A clear is reported as a single Reset through the shared resetEvent arguments rather
        ''' than as one delete per item.
        ''' </summary>
        Protected Overrides Sub OnClearComplete()
            OnListChanged(resetEvent)
        End Sub 'OnClearComplete

        ''' <summary>
        ''' Reports the position the claim held before it was removed, so bound controls can drop
        ''' that row.
        ''' </summary>
        Protected Overrides Sub OnRemoveComplete(ByVal index As Integer, ByVal value As Object)
            Dim v As Claim = CType(value, Claim)
            v.Application = _oMyApplication
            OnListChanged(New ListChangedEventArgs(ListChangedType.ItemDeleted, index))
        End Sub 'OnRemoveComplete

        ''' <summary>
        ''' Only a real replacement is processed: the old claim is detached, the new one is linked,
        ''' and ItemChanged is raised for that position. Setting the same instance again raises
        ''' nothing.
        ''' </summary>
        Protected Overrides Sub OnSetComplete(ByVal index As Integer, ByVal oldValue As Object, ByVal newValue As Object)
            If Not oldValue Is newValue Then
                Dim oOldClaim As Claim = CType(oldValue, Claim)
                Dim oNewClaim As Claim = CType(newValue, Claim)
                oOldClaim.Application = Nothing
                oNewClaim.Application = _oMyApplication
                OnListChanged(New ListChangedEventArgs(ListChangedType.ItemChanged, index))
            End If
        End Sub 'OnSetComplete

        ''' <summary>
        ''' Edit, add and remove are all allowed, which lets a bound grid change claims directly;
        ''' additions still depend on ValidAddNew being armed.
        ''' </summary>
        Public ReadOnly Property AllowEdit() As Boolean Implements IBindingList.AllowEdit
            Get
                Return True
            End Get
        End Property

        Public ReadOnly Property AllowNew() As Boolean Implements IBindingList.AllowNew
            Get
                Return True
            End Get
        End Property

        Public ReadOnly Property AllowRemove() As Boolean Implements IBindingList.AllowRemove
            Get
                Return True
            End Get
        End Property

        ''' <summary>
        ''' The sort and search members of IBindingList throw NotSupportedException. Binders read
        ''' SupportsSorting and SupportsSearching as False first, so they are not expected to call
        ''' these.
        ''' </summary>
        ReadOnly Property IsSorted() As Boolean Implements IBindingList.IsSorted
            Get
                Throw New NotSupportedException()
            End Get
        End Property

        ReadOnly Property SortDirection() As ListSortDirection Implements IBindingList.SortDirection
            Get
                Throw New NotSupportedException()
            End Get
        End Property

        ReadOnly Property SortProperty() As PropertyDescriptor Implements IBindingList.SortProperty
            Get
                Throw New NotSupportedException()
            End Get
        End Property

        ''' <summary>
        ''' True, because every list change raises ListChanged through OnListChanged.
        ''' </summary>
        ReadOnly Property SupportsChangeNotification() As Boolean Implements IBindingList.SupportsChangeNotification
            Get
                Return True
            End Get
        End Property

        ReadOnly Property SupportsSearching() As Boolean Implements IBindingList.SupportsSearching
            Get
                Return False
            End Get
        End Property

        ReadOnly Property SupportsSorting() As Boolean Implements IBindingList.SupportsSorting
            Get
                Return False
            End Get
        End Property

        Public Sub AddIndex(ByVal [property] As PropertyDescriptor) Implements IBindingList.AddIndex
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' Creates a claim only when ValidAddNew was armed; otherwise it adds nothing and returns
        ''' Nothing. Either way it marks the application dirty, runs ValidateAll and disarms the
        ''' flag, so each new row needs its own arming. List.Add fires OnInsertComplete, which links
        ''' the claim and raises ItemAdded.
        ''' </summary>
        Public Function AddNew() As Object Implements IBindingList.AddNew

            Dim oNewClaim As Claim = Nothing

            Try

                If Me._bValidAddNew = True Then
                    oNewClaim = NewClaim()
                    If Not oNewClaim Is Nothing Then
                        List.Add(oNewClaim)
                    End If
                End If

                Me._oMyApplication.ApplicationMarkDirty()
                ValidateAll()
                Me._bValidAddNew = False

                ' When the first claim is added while the application is On Hold, a note is added
                ' automatically; the notes list has to be armed through its own ValidAddNew before
                ' its AddNew will create the note.
                If Me.List.Count = 1 AndAlso Me._oMyApplication.EAPStatus = Me._oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.EAPStatusOnHold) Then
                    'means this is the first entry to Claims Page
                    'force in note that this is the moratorium claim
                    Me._oMyApplication.Notes.ValidAddNew = True
                    Dim oNewNote As Note = CType(Me._oMyApplication.Notes.AddNew, Note)
                    oNewNote.dteNote = Now()
                    oNewNote.Notes = "A moratorium claim was added to this application"
                End If

                ' The Finally block only clears the local variable; the reference has already been
                ' taken as the return value, so callers still receive the new claim.
                Return oNewClaim

            Finally
                If Not oNewClaim Is Nothing Then
                    oNewClaim = Nothing
                End If
            End Try

        End Function

        ''' <summary>
        ''' Handler attached to each claim's TaxAmountChanged; it passes the claim on as sender so
        ''' listeners know which claim changed.
        ''' </summary>
        Public Sub TaxChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent TaxAmountChanged(sender, e)
        End Sub

        Public Sub ApplySort(ByVal [property] As PropertyDescriptor, ByVal direction As ListSortDirection) Implements IBindingList.ApplySort
            Throw New NotSupportedException()
        End Sub

        Function Find(ByVal [property] As PropertyDescriptor, ByVal key As Object) As Integer Implements IBindingList.Find
            Throw New NotSupportedException()
        End Function

        Public Sub RemoveIndex(ByVal [property] As PropertyDescriptor) Implements IBindingList.RemoveIndex
            Throw New NotSupportedException()
        End Sub

        Public Sub RemoveSort() Implements IBindingList.RemoveSort
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' Handler exceptions are swallowed so that a failing subscriber cannot abort the add,
        ''' remove or set that raised the event.
        ''' </summary>
        Protected Sub OnListChanged(ByVal e As ListChangedEventArgs)
            Try
                RaiseEvent ListChanged(Me, e)
            Catch ex As Exception
            End Try
        End Sub

        ''' <summary>
        ''' Lets a claim report an edit to itself. If the claim is not in the list, IndexOf gives -1
        ''' and the event is raised with that index.
        ''' </summary>
        Friend Sub ClaimChanged(ByRef oClaim As Claim)
            Dim nIndex As Integer
            nIndex = Me.List.IndexOf(oClaim)
            OnListChanged(New ListChangedEventArgs(ListChangedType.ItemChanged, nIndex))
        End Sub

        ''' <summary>
        ''' One shared Reset argument object, reused for every clear; as a field initializer it is
        ''' ready before any code in the constructor runs.
        ''' </summary>
        Private resetEvent As New ListChangedEventArgs(ListChangedType.Reset, -1)

        ''' <summary>
        ''' Sums the ClaimIncludingTax expression column (ClaimAmount + TaxAmount) over the table,
        ''' and returns 0 when the column is missing or the table is empty.
        ''' </summary>
        Public ReadOnly Property TotalClaimsIncludingTax() As Decimal
            Get

                TotalClaimsIncludingTax = 0

                If Me.oMyData.Columns.Contains("ClaimIncludingTax") Then
                    ' The row count is used as a Boolean, so any nonzero count counts as True.
                    If oMyData.Rows.Count Then

                        Try
                            ' A row whose TaxAmount is null has a null expression value, and SUM
                            ' skips it: rows of 100 with tax 5 and of 50 with no tax total 105. If
                            ' every row is null, the result is DBNull, CDec throws, and the
                            ' swallowed exception leaves 0.
                            TotalClaimsIncludingTax = CDec(oMyData.Compute("SUM(ClaimIncludingTax)", ""))
                        Catch ex As Exception
                        Finally

                        End Try
                    End If
                End If

            End Get
        End Property

        ''' <summary>
        ''' Must be set to True immediately before a binder's AddNew call; AddNew and LoadData both
        ''' reset it to False.
        ''' </summary>
        Public Property ValidAddNew() As Boolean
            Get
                Return _bValidAddNew
            End Get
            Set(ByVal Value As Boolean)
                _bValidAddNew = Value
            End Set
        End Property


        ''' <summary>
        ''' Totals the Electric and Heating Fuel claims that the benefit checks compare against. For
        ''' program years 2013 and 2014 only Regular and Crisis funds count; every other year also
        ''' counts EmergencyRegular and EmergencyCrisis.
        ''' </summary>
        Public ReadOnly Property CurrentHeatingElectricAmountOnClaims() As Decimal
            Get

                Dim nHeatingElectricAmt As Decimal = 0

                For Each oClaim As Claim In Me.List

                    Select Case Me._oMyApplication.ProgramYear
                        Case 2013, 2014
                            ' Example: in 2014, an Electric Regular claim of 200 and a Heating
                            ' Fuel EmergencyCrisis claim of 100 give 200; in 2015 the same claims
                            ' give 300.
                            If (((oClaim.ClaimTypeCK = Me._oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeElectric)) Or (oClaim.ClaimTypeCK = Me._oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeHeatingFuel))) And _
                                ((oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.Regular)) Or (oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.Crisis)))) Then

                                nHeatingElectricAmt += [oClaim].ClaimAmount
                            End If
                        Case Else

                            If (((oClaim.ClaimTypeCK = Me._oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeElectric)) Or (oClaim.ClaimTypeCK = Me._oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeHeatingFuel))) And _
                                        ((oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.Regular)) Or _
                                         (oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.Crisis)) Or _
                                         (oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.EmergencyRegular)) Or _
                                         (oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.EmergencyCrisis)))) Then

                                nHeatingElectricAmt += [oClaim].ClaimAmount
                            End If

                    End Select

                Next

                Return nHeatingElectricAmt

            End Get
        End Property


        ''' <summary>
        ''' Sums only the claims funded by the Crisis program; ValidateTotalCrisisClaimAmount
        ''' compares this against BenefitCrisis.
        ''' </summary>
        Public ReadOnly Property CurrentCrisisAmountOnClaims() As Decimal
            Get

                Dim nCurrentCrisisAmt As Decimal = 0

                For Each oClaim As Claim In Me.List

                    If oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.Crisis) Then
                        nCurrentCrisisAmt += [oClaim].ClaimAmount
                    End If

                Next

                Return nCurrentCrisisAmt

            End Get
        End Property


        ''' <summary>
        ''' Sums only the claims funded by the Regular program; ValidateTotalRegularClaimAmount
        ''' compares this against BenefitRegular.
        ''' </summary>
        Public ReadOnly Property CurrentRegularAmountOnClaims() As Decimal
            Get

                Dim nRegularAmt As Decimal = 0

                For Each oClaim As Claim In Me.List

                    If oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.Regular) Then
                        nRegularAmt += [oClaim].ClaimAmount
                    End If

                Next

                Return nRegularAmt

            End Get
        End Property

        ''' <summary>
        ''' Builds the comma-separated list sent to the duplicate-account lookup. Each entry is the
        ''' account number joined directly to its premise code.
        ''' </summary>
        Public ReadOnly Property CurrentAccountNmbrs() As String
            Get
                Dim sAccounts As String = ""
                For Each oClaim As Claim In Me.List
                    ' Empty account numbers are skipped, and so are account numbers that already
                    ' contain a comma, since such an entry would split the list; self-pay vendors
                    ' are skipped as well.
                    If oClaim.AccountNmbr <> "" And oClaim.AccountNmbr.IndexOf(",") <= -1 Then
                        If Not Me._oVendors.IsSelfPayVendorByKey(oClaim.EAPVendorKey) Then
                            sAccounts = sAccounts & oClaim.AccountNmbr & oClaim.PremiseCode & ","
                        End If
                    End If
                Next

                ' Drops the trailing comma. Example: accounts 123 with premise A and 456 with no
                ' premise give "123A,456"; no qualifying claims give an empty string.
                If sAccounts.Length > 0 Then sAccounts = sAccounts.Remove(sAccounts.Length - 1, 1)
                Return sAccounts
            End Get
        End Property

        ''' <summary>
        ''' Adds up the amounts of claims whose FundAgencyKey is 0 and reports True when that sum is
        ''' nonzero. Amounts that cancel out, such as +50 and -50, give False; when the sum is zero,
        ''' the getter ends without a Return and yields the Boolean default, False.
        ''' </summary>
        Public ReadOnly Property HasStateFundProgramOnClaims() As Boolean
            Get
                Dim nStateFundTotal As Integer = 0
                For Each oClaim As Claim In Me.List
                    If oClaim.FundAgencyKey = 0 Then
                        nStateFundTotal += oClaim.ClaimAmount
                    End If
                Next

                If nStateFundTotal <> 0 Then
                    Return True
                End If
            End Get

        End Property

        ''' <summary>
        ''' True as soon as any claim has a nonzero FundAgencyKey; an empty list gives False.
        ''' </summary>
        Public ReadOnly Property HasLocalFundProgramOnClaims() As Boolean
            Get
                Dim bHasLocal As Boolean
                For Each oClaim As Claim In Me.List
                    If Not oClaim.FundAgencyKey = 0 Then
                        bHasLocal = True
                    End If
                Next
                Return bHasLocal
            End Get

        End Property

        ''' <summary>
        ''' True when any claim has a positive TransmittalKey; new claims start at -1, so they never
        ''' count.
        ''' </summary>
        Public ReadOnly Property HasClaimsOnTransmittal() As Boolean
            Get
                Dim bHasTransmittalClaim As Boolean = False

                For Each oClaim As Claim In Me.List
                    If oClaim.TransmittalKey > 0 Then
                        bHasTransmittalClaim = True
                    End If
                Next
                Return bHasTransmittalClaim

            End Get
        End Property

        Public ReadOnly Property ClaimCount() As Integer
            Get
                Return (Me.List.Count)
            End Get
        End Property

        Public ReadOnly Property Vendors() As VendorSource
            Get
                Return Me._oVendors
            End Get
        End Property

        Public ReadOnly Property FundPrograms() As FundingSource
            Get
                Return Me._oFundPrograms
            End Get
        End Property

        Public ReadOnly Property ClaimTypes() As ClaimTypeSupport
            Get
                Return Me._oClaimTypeSetup
            End Get
        End Property

        ''' <summary>
        ''' Exposes the backing table itself, the same instance that the claims' rows and NewClaim's
        ''' appended rows live in.
        ''' </summary>
        Public ReadOnly Property objectdata() As DataTable

            Get
                Return Me.oMyData
            End Get

        End Property

        ''' <summary>
        ''' Runs each claim's own validation first and then the collection-wide rules. The previous
        ''' air conditioner and account number checks block while they wait for their lookup
        ''' threads, so this call can take as long as those service calls.
        ''' </summary>
        Public Sub ValidateAll()
            Dim oClaim As Claim
            For Each oClaim In Me.List
                oClaim.ValidateAll()
            Next
            ValidateTotalClaimAmount()
            ValidateTotalCrisisClaimAmount()
            ValidateTotalRegularClaimAmount()
            ValidateEmergencyFunds()
            ValidateTotalDollarsUsed()
            ValidateHeatingWithElectricClaims()
            ValidatePreviousAirConditioner()
            ValidatePreviousClaimAccountNmbr()
            ValidateNegativeClaims()
            ValidateClaimMembers()
            ValidateOnHoldClaims()
            Me._oMyApplication.Validator.ValidateInoperableHeatSource()
        End Sub

        ''' <summary>
        ''' Applies only from program year 2012 onward. The loop stops at the first claim whose
        ''' member is invalid, so the rule is asserted as broken if any claim fails, and as clear
        ''' when there are no claims.
        ''' </summary>
        Public Sub ValidateClaimMembers()
            Dim bResult As Boolean

            If Me._oMyApplication.ProgramYear >= 2012 Then

                For Each oClaim As Claim In Me.List
                    bResult = oClaim.IsClaimMemberInValid()
                    If bResult Then
                        Exit For
                    End If
                Next

                ' A single rule covers every claim; the arguments after the condition set the
                ' rule's other options and its empty message text.
                Me._oMyApplication.AssertRule("Claim Household Member must be over 18, or at least one of Landlord, Thirdparty, or POA must be selected", _
                                                    bResult, False, False, "", "")

            End If
        End Sub

        ''' <summary>
        ''' Broken only on an approved application whose Heating Fuel and Electric total exceeds the
        ''' combined Crisis and Regular benefits. Example: benefits of 300 and 200 with claims
        ''' totalling 520 break it; 500 does not. Supervisors, super users and holders of the
        ''' max-benefit override right affect the fourth argument.
        ''' </summary>
        Public Sub ValidateTotalClaimAmount()
            Dim bIsApproved As Boolean = (Me._oMyApplication.EAPStatus = Me._oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusApproved))
            Dim bIsCombinedAmountMoreThanBenefits As Boolean = (Me.CurrentHeatingElectricAmountOnClaims > (Me._oMyApplication.BenefitCrisis + Me._oMyApplication.BenefitRegular))
            Me._oMyApplication.AssertRule("Invalid total claim amount.", (bIsApproved And bIsCombinedAmountMoreThanBenefits), True, Me.oUser.IsSupervisor Or Me.oUser.IsSuperUser Or _
                                          Me.oUser.CanDoThis(RIAAIdentity.RIAAFunctions.ApplicationsClaimsMaxBenefitOverride), _
                                          "The total claim amounts for Heating Fuel & Electricity exceed the combined EAP/Crisis Benefit amount (from the Matrix page).", "")
        End Sub

        ''' <summary>
        ''' Same pattern as the total check, but it compares only the Crisis-funded claims with
        ''' BenefitCrisis, and only on approved applications.
        ''' </summary>
        Public Sub ValidateTotalCrisisClaimAmount()
            Dim bIsApproved As Boolean = (Me._oMyApplication.EAPStatus = Me._oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusApproved))
            Dim bIsCrisisAmountMoreThanCrisisBenefit As Boolean = (Me.CurrentCrisisAmountOnClaims > Me._oMyApplication.BenefitCrisis)
            Me._oMyApplication.AssertRule("Invalid total Crisis claim amount.", (bIsApproved And bIsCrisisAmountMoreThanCrisisBenefit), True, Me.oUser.IsSupervisor Or Me.oUser.IsSuperUser Or _
                                          Me.oUser.CanDoThis(RIAAIdentity.RIAAFunctions.ApplicationsClaimsMaxBenefitOverride), _
                                          "The total claim amounts funded from CRISIS claims do not exceed the entered amount of Crisis dollars (from the Matrix page).", "")
        End Sub

        ''' <summary>
        ''' Compares only the Regular-funded claims with BenefitRegular on approved applications;
        ''' the same override rights feed the fourth argument.
        ''' </summary>
        Public Sub ValidateTotalRegularClaimAmount()
            Dim bIsApproved As Boolean = (Me._oMyApplication.EAPStatus = Me._oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusApproved))
            Dim bIsRegularAmountMoreThanRegularBenefit As Boolean = (Me.CurrentRegularAmountOnClaims > Me._oMyApplication.BenefitRegular)
            Me._oMyApplication.AssertRule("Invalid total Regular claim amount.", (bIsApproved And bIsRegularAmountMoreThanRegularBenefit), True, Me.oUser.IsSupervisor Or Me.oUser.IsSuperUser Or _
                                          Me.oUser.CanDoThis(RIAAIdentity.RIAAFunctions.ApplicationsClaimsMaxBenefitOverride), _
                                          "The total claim amounts funded from REGULAR EAP exceed the standard benefit amount (from the Matrix page).", "")
        End Sub

        ''' <summary>
        ''' Flags claims funded by Crisis or EmergencyCrisis when the application has denial key 411
        ''' on either its EV or HV denial. With no claims at all, it returns before asserting, so
        ''' whatever state the rule had earlier is left untouched.
        ''' </summary>
        Public Sub ValidateEmergencyFunds()
            Dim bHasEVIssue As Boolean
            Dim nEmergencyProgramKey As Integer
            Dim dClaimAmountTotal As Decimal

            If Me.List.Count = 0 Then
                Return
            End If

            nEmergencyProgramKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.EmergencyCrisis)

            ' A LINQ Aggregate over the collection itself, which works because CollectionBase is
            ' enumerable; claims with other fund programs add nothing to the sum.
            dClaimAmountTotal = CDec(Aggregate claimrow As Claim In Me _
                                     Where (claimrow.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.EmergencyCrisis)) Or _
                                           (claimrow.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.Crisis)) _
                                     Into Sum(claimrow.ClaimAmount))

            ' Only a positive total counts, so a net of zero or less never raises the issue,
            ' whatever the denial keys are.
            If dClaimAmountTotal > 0 Then
                If Me._oMyApplication.EVClaimDenialKey = 411 OrElse Me._oMyApplication.HVClaimDenialKey = 411 Then
                    bHasEVIssue = True
                End If
            End If

            ' The fourth argument is True for super users, supervisors and members of the REOC
            ' role; IIf returns it boxed as an Object.
            Me._oMyApplication.AssertRule(RULE_DENIAL_WITH_AMOUNT_AND_LIHEAP, bHasEVIssue, True, IIf(Me.oUser.IsSuperUser OrElse Me.oUser.IsSupervisor OrElse Me.oUser.IsInRole("REOC"), True, False), RULE_DENIAL_WITH_AMOUNT_AND_LIHEAP, "")

        End Sub
        ''' <summary>
        ''' Runs the previous summer fill check on every claim. ValidateAll does not call this, so
        ''' callers run it on their own.
        ''' </summary>
        Public Sub ValidateAllClaimsForPrevSummerFill()
            Dim oClaim As Claim
            For Each oClaim In Me.List
                oClaim.ValidatePreviousSummerFillCheck()
            Next
        End Sub

        ''' <summary>
        ''' Runs the application date and claim type check on every claim; like the summer fill
        ''' pass, it sits outside ValidateAll.
        ''' </summary>
        Public Sub ValidateAllApplicationDateClaimType()
            Dim oClaim As Claim
            For Each oClaim In Me.List
                oClaim.ValidateApplicationDateClaimType()
            Next
        End Sub

        ''' <summary>
        ''' Warns, on approved applications whose heat fuel type is not electric, when there is a
        ''' Heating Fuel claim but no Electric claim of at least 75 and electricity is not included
        ''' in the rent.
        ''' </summary>
        Public Sub ValidateHeatingWithElectricClaims()
            Dim bHasHeatingClaim As Boolean = False
            Dim bHasElectricClaim As Boolean = False
            Dim bLacksElectricClaim As Boolean = False
            Dim bIsWarningAboutElectric As Boolean = False

            ' This condition is computed for every call, but it only matters when the Heating Fuel
            ' pass below finds something to check.
            bIsWarningAboutElectric = (Me._oMyApplication.EAPStatus = Me._oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusApproved)) And _
                                        (Me._oMyApplication.HeatFuelType <> Me._oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeElectric))

            For Each oClaim As Claim In Me.List
                If oClaim.ClaimTypeCK = Me._oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeHeatingFuel) Then
                    bHasHeatingClaim = True
                End If
            Next

            If bHasHeatingClaim Then
                For Each oClaim As Claim In Me.List
                    ' Example: a Heating Fuel claim of 400 with an Electric claim of 60 and
                    ' electricity not in the rent sets bLacksElectricClaim; raising the Electric
                    ' claim to 75 clears it.
                    If (oClaim.ClaimTypeCK = Me._oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeElectric)) And (oClaim.ClaimAmount >= 75) Then
                        bHasElectricClaim = True
                    End If
                Next

                If Not bHasElectricClaim Then
                    If Not Me._oMyApplication.ElectricIncludedInRent Then
                        bLacksElectricClaim = True
                    End If
                End If
            End If

            ' The message quotes the user's ProgramElectricAdder, while the test above uses the
            ' literal 75.
            Me._oMyApplication.AssertRule("Heating Fuel claim without Electric Claim", (bIsWarningAboutElectric And bLacksElectricClaim), True, True, _
                        "If a claim is made for Heating Fuel there should also be an Electric claim for at least $" & Me.oUser.ProgramElectricAdder.ToString() & ".", "")
        End Sub

        ''' <summary>
        ''' The counterpart of ValidateTotalClaimAmount: on approved applications it flags a Heating
        ''' Fuel and Electric total below the combined benefits, so only an exact match, such as 500
        ''' against 300 plus 200, satisfies both rules.
        ''' </summary>
        Public Sub ValidateTotalDollarsUsed()
            Dim bIsApproved As Boolean = (Me._oMyApplication.EAPStatus = Me._oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusApproved))
            Dim bIsCombinedClaimAmountLessThanCombinedBenefits As Boolean = (Me.CurrentHeatingElectricAmountOnClaims < (Me._oMyApplication.BenefitRegular + Me._oMyApplication.BenefitCrisis))
            Me._oMyApplication.AssertRule("Total EAP Benefit not distributed", (bIsApproved And bIsCombinedClaimAmountLessThanCombinedBenefits), True, True, _
                 "The total EAP Benefit amount has not been distributed among the entered claim amounts for Heating Fuel & Electricity.", "")
        End Sub

        ''' <summary>
        ''' validates if this HOH ever has received an air conditioner
        ''' </summary>
        ''' <remarks>This will kick off a thread to do the validation</remarks>
        Public Sub ValidatePreviousAirConditioner()
            ' The check runs only while the application's ShouldCheckPrevAirCon flag is set; a
            ' successful run clears that flag.
            If Not Me._oMyApplication.ShouldCheckPrevAirCon Then
                Return
            End If
            ' The web-service lookup runs on its own thread, and the validation run waits for it, so
            ' it reads the claims and writes its rule while the application is still Validating.
            Dim newThread As Threading.Thread = New Threading.Thread(AddressOf FinishValidatePreviousAirConditioner)
            newThread.Start()
            newThread.Join()
        End Sub

        ''' <summary>
        ''' Thread body: it looks up an earlier air conditioner only if an AirCon claim exists. On
        ''' success it asserts the rule and clears ShouldCheckPrevAirCon; any exception skips both,
        ''' so the flag stays set and the next validation tries again.
        ''' </summary>
        Public Sub FinishValidatePreviousAirConditioner()
            Dim bHasAirConditionerClaim As Boolean
            Dim bHasPreviousAirConditioner As Boolean = False
            bHasAirConditionerClaim = False
            Dim sPreviousDate As String = ""

            Try
                For Each oClaim As Claim In Me.List
                    If oClaim.ClaimTypeCK = Me._oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeAirCon) Then
                        bHasAirConditionerClaim = True
                    End If
                Next

                If bHasAirConditionerClaim Then
                    Try
                        ' When the service reports that it is offline, that exception is swallowed
                        ' and the date stays empty, so the rule passes and the flag is still
                        ' cleared.
                        sPreviousDate = RIAAWServiceProxy.GetPreviousAirConditioner2(Me._oMyApplication.ApplicationKey, Me._oMyApplication.HOH.SSN)
                    Catch exOffline As IsNotOnlineException
                    End Try
                    If sPreviousDate <> "" Then
                        bHasPreviousAirConditioner = True
                    End If
                End If

                Me._oMyApplication.AssertRule("Previous Application has Air Conditioner.", bHasPreviousAirConditioner, True, True, _
                                              "This person recieved and air conditioner on " & sPreviousDate & ".", "")
                Me._oMyApplication.ShouldCheckPrevAirCon = False

            Catch exNull As NullReferenceException
            Catch ex As Exception
                ' Other exceptions are wrapped in an RIAAException whose constructor receives the
                ' original exception; the run then ends quietly.
                Dim oEVDELINException As RIAAException = New RIAAException(ex)
            End Try
        End Sub


        ''' <summary>
        ''' using unique premise codes and account numbers that exist on this claim,
        ''' see if they exist on another claim.
        ''' </summary>
        ''' <remarks>This will kick off a thread to do the validation</remarks>
        Public Sub ValidatePreviousClaimAccountNmbr()
            ' Gated by ShouldCheckPrevClaimAcctNmbr; the lookup runs on a separate thread, and
            ' Join blocks until it has finished.
            If Not Me._oMyApplication.ShouldCheckPrevClaimAcctNmbr Then
                Return
            End If
            Dim newThread As Threading.Thread = New Threading.Thread(AddressOf FinishValidatePreviousClaimAccountNmbr)
            newThread.Start()
            newThread.Join()
        End Sub

        ''' <summary>
        ''' Sends the account list from CurrentAccountNmbrs to the service for this application's
        ''' key, date and program year. A non-empty reply lists the matching heads of household and
        ''' breaks the rule. If there are no accounts, or the service is offline, the rule passes.
        ''' </summary>
        Public Sub FinishValidatePreviousClaimAccountNmbr()
            Dim bHasDuplicateAccountNmbr As Boolean = False
            Dim sAccountNmbrs As String = ""
            Dim sMatchingHOHs As String = ""

            Try
                sAccountNmbrs = Me.CurrentAccountNmbrs
                If sAccountNmbrs <> "" Then
                    Try
                        sMatchingHOHs = RIAAWServiceProxy.GetPreviousClaimAccountNmbr(Me._oMyApplication.ApplicationKey, Me._oMyApplication.ApplicationDate, sAccountNmbrs, Me._oMyApplication.ProgramYear)
                    Catch exOffline As IsNotOnlineException
                    End Try
                    If sMatchingHOHs <> "" Then
                        bHasDuplicateAccountNmbr = True
                    End If
                End If

                Me._oMyApplication.AssertRule("Duplication Claim Account Numbers found on different Applications.", bHasDuplicateAccountNmbr, True, True, _
                                              "This application has claims with account numbers that match the account numbers on different applications within the current fiscal year. The following is a list of head of households that contain the matching account numbers: " & sMatchingHOHs, "")
                ' Cleared only after the assert succeeds; a NullReferenceException or another
                ' exception leaves the flag set for the next run.
                Me._oMyApplication.ShouldCheckPrevClaimAcctNmbr = False

            Catch exNull As NullReferenceException
            Catch ex As Exception
                Dim oEVDELINException As RIAAException = New RIAAException(ex)
            End Try
        End Sub

        ''' <summary>
        ''' Checks to see if any individual claim amount or total amount is negative
        ''' </summary>
        Public Sub ValidateNegativeClaims()
            ' Negative claims are allowed as long as every net total stays at zero or above,
            ' whether it is grouped by fund name alone or by fund name plus vendor name.
            Dim bNegativeClaimFound As Boolean = False
            Dim NegativeSumByFundProgram As Hashtable = New Hashtable
            Dim NegativeSumByFundProgramVendor As Hashtable = New Hashtable

            For Each oClaim As Claim In Me.List
                'needed to keep track of so that i can check both
                'total of negative values per fund and total of the
                'fund as back as positive.
                If NegativeSumByFundProgram.ContainsKey(oClaim.FundName) Then
                    ' Hashtable values are Objects, so this addition is late-bound and runs on
                    ' whatever type the first claim amount stored.
                    NegativeSumByFundProgram.Item(oClaim.FundName) += oClaim.ClaimAmount
                Else
                    NegativeSumByFundProgram.Add(oClaim.FundName, oClaim.ClaimAmount)
                End If

                'needed to keep track of so that i can check both
                'total of negative values per fund and total of the
                'fund as back as positive.
                If NegativeSumByFundProgramVendor.ContainsKey(oClaim.FundName & oClaim.VendorName) Then
                    ' Example: Regular fund claims of +100 from vendor A and -30 from vendor B net
                    ' 70 by fund, but the Regular plus B group is -30, so the rule is still
                    ' broken.
                    NegativeSumByFundProgramVendor.Item(oClaim.FundName & oClaim.VendorName) += oClaim.ClaimAmount
                Else
                    NegativeSumByFundProgramVendor.Add(oClaim.FundName & oClaim.VendorName, oClaim.ClaimAmount)
                End If
            Next

            For Each entry As DictionaryEntry In NegativeSumByFundProgram
                If entry.Value < 0 Then
                    bNegativeClaimFound = True
                End If
            Next

            For Each entry As DictionaryEntry In NegativeSumByFundProgramVendor
                If entry.Value < 0 Then
                    bNegativeClaimFound = True
                End If
            Next

            'validate
            Me._oMyApplication.AssertRule("Negative claim introduces a negative net amount.", (bNegativeClaimFound), True, Me.oUser.IsSupervisor Or Me.oUser.IsSuperUser Or _
                                          Me.oUser.CanDoThis(RIAAIdentity.RIAAFunctions.ApplicationsClaimsMaxBenefitOverride), _
                                          "Negative claim introduces a negative net amount.", "")

        End Sub

        ''' <summary>
        ''' Applies only while the application is On Hold. It walks the application's Claims
        ''' property and asserts, for each claim, that the amount is zero and that the claim is not
        ''' marked Landlord.
        ''' </summary>
        Public Sub ValidateOnHoldClaims()
            If Me._oMyApplication.EAPStatus <> Me._oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.EAPStatusOnHold) Then
                Return
            End If

            For Each oClaim As Claim In Me._oMyApplication.Claims
                Me._oMyApplication.AssertRule("Claim amounts for On Hold applications must be zero", (oClaim.ClaimAmount <> 0), True, False, "Claim amounts for On Hold applications must be zero", "")
                Me._oMyApplication.AssertRule("Claim cannot be marked as Landlord for On Hold applications", oClaim.IsLandLord, True, False, "Claim cannot be marked as Landlord for On Hold applications", "")

            Next

        End Sub

        ''' <summary>
        ''' Selects which group of claims GetPrintClaim folds together; the Heating and Electric
        ''' groups also include the matching Lev fund programs.
        ''' </summary>
        Public Enum PrintClaimType
            HeatingRegular
            ElectricRegular
            HeatingCrisis
            ElectricCrisis
            SummerCool
            SummerFill
        End Enum

        ''' <summary>
        ''' Adds up ClaimAmount and TaxAmount over every claim that matches the requested type, then
        ''' copies one matching claim's details into the result. bPrintClaimFound is never set, so
        ''' each match refills the result and the details come from the last matching claim. It
        ''' returns Nothing when nothing matches.
        ''' </summary>
        Public Function GetPrintClaim(ByVal oPrintClaimType As PrintClaimType) As PrintClaim

            Dim dClaimAmount As Double
            Dim dteSummerChk As Date
            Dim bPrintClaimFound As Boolean = False
            Dim nNumAirConCk As Integer = 0
            Dim nNumFansCk As Integer = 0
            Dim oPrintClaim As PrintClaim = Nothing
            Dim dTaxAmount As Double = 0.0

            For Each oClaim As Claim In Me.List
                Select Case oPrintClaimType
                    Case PrintClaimType.ElectricCrisis
                        ' For program years 2013 and 2014 the Crisis groups take Crisis and
                        ' LevCrisis only; other years also take EmergencyCrisis. The Regular
                        ' groups follow the same pattern with EmergencyRegular.
                        Select Case Me._oMyApplication.ProgramYear
                            Case 2013, 2014
                                If (oClaim.ClaimTypeCK = Me._oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeElectric)) And _
                                ((oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.Crisis)) Or _
                                (oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.LevCrisis))) Then
                                    dClaimAmount += oClaim.ClaimAmount
                                    dTaxAmount += oClaim.TaxAmount
                                    If Not bPrintClaimFound Then
                                        oPrintClaim = FillClaimData(oClaim, oPrintClaimType)
                                    End If
                                End If
                            Case Else
                                If (oClaim.ClaimTypeCK = Me._oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeElectric)) And _
                                ((oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.Crisis)) Or _
                                (oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.LevCrisis)) Or _
                                (oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.EmergencyCrisis))) Then
                                    dClaimAmount += oClaim.ClaimAmount
                                    dTaxAmount += oClaim.TaxAmount
                                    If Not bPrintClaimFound Then
                                        oPrintClaim = FillClaimData(oClaim, oPrintClaimType)
                                    End If
                                End If
                        End Select

                    Case PrintClaimType.ElectricRegular
                        Select Case Me._oMyApplication.ProgramYear
                            Case 2013, 2014

                                If (oClaim.ClaimTypeCK = Me._oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeElectric)) And _
                                ((oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.Regular)) Or _
                                (oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.LevRegular))) Then
                                    dClaimAmount += oClaim.ClaimAmount
                                    dTaxAmount += oClaim.TaxAmount
                                    If Not bPrintClaimFound Then
                                        oPrintClaim = FillClaimData(oClaim, oPrintClaimType)
                                    End If
                                End If
                            Case Else

                                If (oClaim.ClaimTypeCK = Me._oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeElectric)) And _
                                ((oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.Regular)) Or _
                                 (oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.EmergencyRegular)) Or _
                                 (oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.LevRegular))) Then
                                    dClaimAmount += oClaim.ClaimAmount
                                    dTaxAmount += oClaim.TaxAmount
                                    If Not bPrintClaimFound Then
                                        oPrintClaim = FillClaimData(oClaim, oPrintClaimType)
                                    End If
                                End If

                        End Select
                    Case PrintClaimType.HeatingCrisis
                        Select Case Me._oMyApplication.ProgramYear
                            Case 2013, 2014
                                If ((oClaim.ClaimTypeCK = Me._oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeHeatingFuel)) And _
                                    ((oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.Crisis)) Or _
                                    (oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.LevCrisis)))) Then
                                    dClaimAmount += oClaim.ClaimAmount
                                    dTaxAmount += oClaim.TaxAmount
                                    If Not bPrintClaimFound Then
                                        oPrintClaim = FillClaimData(oClaim, oPrintClaimType)
                                    End If
                                End If
                            Case Else
                                If ((oClaim.ClaimTypeCK = Me._oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeHeatingFuel)) And _
                                    ((oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.Crisis)) Or _
                                     (oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.LevCrisis)) Or _
                                     (oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.EmergencyCrisis)))) Then
                                    dClaimAmount += oClaim.ClaimAmount
                                    dTaxAmount += oClaim.TaxAmount
                                    If Not bPrintClaimFound Then
                                        oPrintClaim = FillClaimData(oClaim, oPrintClaimType)
                                    End If

                                End If
                        End Select

                    Case PrintClaimType.HeatingRegular
                        Select Case Me._oMyApplication.ProgramYear
                            Case 2013, 2014
                                If ((oClaim.ClaimTypeCK = Me._oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeHeatingFuel)) And _
                                    ((oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.Regular)) Or _
                                    (oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.LevRegular)))) Then
                                    dClaimAmount += oClaim.ClaimAmount
                                    dTaxAmount += oClaim.TaxAmount
                                    If Not bPrintClaimFound Then
                                        oPrintClaim = FillClaimData(oClaim, oPrintClaimType)
                                    End If
                                End If
                            Case Else
                                If ((oClaim.ClaimTypeCK = Me._oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeHeatingFuel)) And _
                                    ((oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.Regular)) Or _
                                     (oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.EmergencyRegular)) Or _
                                     (oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.LevRegular)))) Then
                                    dClaimAmount += oClaim.ClaimAmount
                                    dTaxAmount += oClaim.TaxAmount
                                    If Not bPrintClaimFound Then
                                        oPrintClaim = FillClaimData(oClaim, oPrintClaimType)
                                    End If

                                End If
                        End Select

                    ' Cool Electric claims add amount and tax. AirCon and Fans claims add only
                    ' their UnitCount and record their claim date, so appliance claims never
                    ' change the printed amount.
                    Case PrintClaimType.SummerCool
                        If ((oClaim.ClaimTypeCK = Me._oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeCoolElectric)) And _
                           ((oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.SummerCool)) Or _
                           (oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.LevSummerCool)))) Then
                            dClaimAmount += oClaim.ClaimAmount
                            dTaxAmount += oClaim.TaxAmount
                            If Not bPrintClaimFound Then
                                oPrintClaim = FillClaimData(oClaim, oPrintClaimType)
                            End If
                        ElseIf ((oClaim.ClaimTypeCK = Me._oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeAirCon)) And _
                              ((oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.SummerCool)) Or _
                               (oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.LevSummerCool)))) Then
                            nNumAirConCk += oClaim.UnitCount
                            dteSummerChk = oClaim.dteClaim
                        ElseIf ((oClaim.ClaimTypeCK = Me._oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeFans)) And _
                               ((oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.SummerCool)) Or _
                               (oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.LevSummerCool)))) Then
                            nNumFansCk += oClaim.UnitCount
                            dteSummerChk = oClaim.dteClaim
                        End If
                    Case PrintClaimType.SummerFill
                        If (oClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.SummerFill)) Then
                            dClaimAmount += oClaim.ClaimAmount
                            dTaxAmount += oClaim.TaxAmount
                            If Not bPrintClaimFound Then
                                oPrintClaim = FillClaimData(oClaim, oPrintClaimType)
                            End If
                        End If
                End Select
            Next

            ' When only appliance claims matched, there is no copied claim yet, so a bare
            ' PrintClaim is created that carries only the date of the last appliance claim seen.
            If (nNumFansCk > 0 Or nNumAirConCk > 0) And oPrintClaim Is Nothing Then
                oPrintClaim = New PrintClaim
                oPrintClaim.dteClaim = dteSummerChk.ToShortDateString
            End If

            ' The totals overwrite the single-claim TaxAmount that FillClaimData copied, so the
            ' printed tax is the sum over all matches.
            If Not oPrintClaim Is Nothing Then
                oPrintClaim.ClaimAmount = dClaimAmount
                oPrintClaim.TaxAmount = dTaxAmount
                oPrintClaim.AirConCount = nNumAirConCk
                oPrintClaim.FansCount = nNumFansCk
            End If
            Return oPrintClaim

        End Function

        ''' <summary>
        ''' Copies the identifying and vendor fields of one claim; ClaimAmount is left for
        ''' GetPrintClaim to set from the group total.
        ''' </summary>
        Private Function FillClaimData(ByVal oClaim As Claim, ByVal oPrintClaimType As PrintClaimType) As PrintClaim

            Dim oPrintClaim As New PrintClaim
            With oPrintClaim
                .AccountNmbr = oClaim.AccountNmbr
                .ApplicationKey = oClaim.ApplicationKey
                .BillToFirstName = oClaim.BillToFirstName
                .BillToLastName = oClaim.BillToLastName
                .IsLandlord = oClaim.IsLandLord
                .ClaimKey = oClaim.ClaimKey
                .ClaimStatusCK = oClaim.ClaimStatusCK
                .ClaimTypeCK = oClaim.ClaimTypeCK
                .dteClaim = oClaim.dteClaim.ToShortDateString()
                .dtePaid = oClaim.dtePaid
                .EAPFPKey = oClaim.EAPFPKey
                .EAPVendorKey = oClaim.EAPVendorKey
                .FundName = oClaim.FundName
                .LocationKey = oClaim.LocationKey
                .PremiseCode = oClaim.PremiseCode
                .TransmittalKey = oClaim.TransmittalKey
                .TransmittalNmbr = oClaim.TransmittalNmbr
                .UniqueKey = oClaim.UniqueKey
                .UserKey = oClaim.UserKey
                .VendorName = oClaim.VendorName
                .TaxAmount = oClaim.TaxAmount
            End With

            Return oPrintClaim

        End Function


        ''' <summary>
        ''' populate this collection with the contents of a datatable
        ''' </summary>
        ''' <param name="oData">The contents to this object derived
        ''' from a Core object</param>
        Public Sub New(ByRef oData As DataTable, ByRef Application As Application)
            ' The application and table are stored even when the table is Nothing; in that case
            ' loading is skipped and the list stays empty.
            MyBase.New()
            Me._oMyApplication = Application
            Me.oMyData = oData

            If oData Is Nothing Then Return
            LoadData()
        End Sub

        ''' <summary>
        ''' Reloads in place: List.Clear detaches the current claims and raises one Reset, and then
        ''' the new table replaces the old one and is loaded.
        ''' </summary>
        Public Sub Load(ByRef odata As DataTable, ByRef Application As Application)
            List.Clear()
            Me._oMyApplication = Application
            Me.oMyData = odata
            If odata Is Nothing Then Return
            LoadData()
        End Sub

        ''' <summary>
        ''' Prepares the table and builds one claim per row. The lookups are loaded before the loop
        ''' because every Claim constructor receives them.
        ''' </summary>
        Private Sub LoadData()
            If Not Me.oMyData.Columns.Contains("TaxAmount") Then
                Me.oMyData.Columns.Add("TaxAmount", GetType(Decimal))
            End If
            If Not Me.oMyData.Columns.Contains("HasTaxAmount") Then
                Me.oMyData.Columns.Add("HasTaxAmount", GetType(Boolean))
            End If
            If Not Me.oMyData.Columns.Contains("ClaimIncludingTax") Then
                ' ClaimIncludingTax is an expression column over TaxAmount, so TaxAmount must
                ' already exist when it is added; a null TaxAmount makes the expression null.
                Me.oMyData.Columns.Add("ClaimIncludingTax", GetType(Decimal), "ClaimAmount + TaxAmount")
            End If

            Me._oFundPrograms.LoadExisting(False)
            Me._oVendors.LoadExisting(True, -1, -1, False, False)
            Me._oClaimTypeSetup.LoadExisting(False)

            For Each oRow As DataRow In Me.oMyData.Rows
                ' Set per row as AddNew arms it; it is cleared after the last row, so a later AddNew
                ' still needs its own arming.
                Me._bValidAddNew = True
                Dim oNewClaim As Claim = New Claim(oRow, Me._oMyApplication, Me, Me._oVendors, Me._oFundPrograms, Me._oTaxRates)
                AddHandler oNewClaim.TaxAmountChanged, AddressOf Me.TaxChanged

                ' Goes through the shadowed Add, so each loaded claim is linked to the application
                ' and raises ItemAdded.
                Me.Add(oNewClaim)

            Next
            ' Disarms the flag after the last row; with no rows at all, it only confirms the False
            ' state.
            Me._bValidAddNew = False
        End Sub


        ''' <summary>
        ''' Builds a claim on a new row with defaults chosen from the claims already in the list.
        ''' The row joins the table only after every field is set; any exception shows a message
        ''' box, returns Nothing, and leaves the row out of the table.
        ''' </summary>
        Private Function NewClaim() As Claim
            Dim nRegularAmtClaimed As Double = 0
            Dim oRow As DataRow = oMyData.NewRow()
            Dim oClaim As New Claim(oRow, _oMyApplication, Me, Me._oVendors, Me._oFundPrograms, Me._oTaxRates)
            Try
                ' Adds up the Regular-funded Electric amounts already claimed, including
                ' LevRegular and, outside 2013 and 2014, EmergencyRegular, so that a default
                ' Heating Fuel claim gets only the regular benefit that remains.
                Select Case _oMyApplication.ProgramYear
                    Case 2013, 2014
                        For Each existingClaim As Claim In Me.List
                            If existingClaim.ClaimTypeCK = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeElectric) Then
                                If existingClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.Regular) Or _
                                    existingClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.LevRegular) Then
                                    nRegularAmtClaimed += existingClaim.ClaimAmount
                                End If
                            End If
                        Next
                    Case Else
                        For Each existingClaim As Claim In Me.List
                            If existingClaim.ClaimTypeCK = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeElectric) Then
                                If existingClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.Regular) Or _
                               existingClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.EmergencyRegular) Or _
                               existingClaim.EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.LevRegular) Then
                                    nRegularAmtClaimed += existingClaim.ClaimAmount
                                End If
                            End If
                        Next
                End Select


                With oClaim
                    .ApplicationKey = _oMyApplication.ApplicationKey()
                    .dteClaim = Now()
                    .IsLandLord = False
                    .ClaimStatusCK = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimStatusActive)
                    .EAPFPKey = Me._oFundPrograms.KeyByInternalID(FundingSource.CommonInternalIDs.Regular)
                    .LocationKey = oUser.CurrentLocationKey
                    .UserKey = oUser.UserKey
                    .EAPVendorKey = -1
                    .AccountNmbr = ""
                    .PremiseCode = ""
                    .TransmittalNmbr = ""
                    .TransmittalKey = -1
                    .TaxAmount = 0.0
                    ' With no claims yet and electricity not in the rent, the first claim is
                    ' Electric: the full regular benefit when heating is electric, otherwise the
                    ' ElectricAdder, or 0 while On Hold.
                    If Me.ClaimCount = 0 AndAlso Not Me._oMyApplication.ElectricIncludedInRent Then
                        .ClaimTypeCK = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeElectric)
                        If _oMyApplication.HeatFuelType = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeElectric) Then
                            If Me._oMyApplication.EAPStatus <> Me._oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.EAPStatusOnHold) Then
                                .ClaimAmount = _oMyApplication.BenefitRegular
                            Else
                                .ClaimAmount = 0
                            End If
                        Else
                            If Me._oMyApplication.EAPStatus <> Me._oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.EAPStatusOnHold) Then
                                .ClaimAmount = _oMyApplication.ElectricAdder
                            Else
                                .ClaimAmount = 0
                            End If
                        End If
                    ElseIf Me.ClaimCount = 1 OrElse Me._oMyApplication.ElectricIncludedInRent Then
                        .ClaimTypeCK = _oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.ClaimTypeHeatingFuel)
                        If Me._oMyApplication.EAPStatus <> Me._oMyApplication.Codes.KeyByInternalID(Codes.CommonInternalIDs.EAPStatusOnHold) Then
                            .ClaimAmount = _oMyApplication.BenefitRegular - nRegularAmtClaimed
                        Else
                            .ClaimAmount = 0
                        End If
                    Else
                        ' From the third claim on, the type is left unset (-1) and the amount is
                        ' 0.
                        .ClaimTypeCK = -1
                        .ClaimAmount = 0
                    End If

                    .UnitCount = 0
                End With
                Me._oMyApplication.ApplicationMarkDirty()
                ' The row enters the table only here, after all defaults are set, so a failure
                ' above leaves the table unchanged.
                oMyData.Rows.Add(oRow)
                AddHandler oClaim.TaxAmountChanged, AddressOf Me.TaxChanged
                Return oClaim
            Catch ex As Exception
                MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return Nothing
            Finally
                ' Clearing the locals does not affect the return value, which was already taken
                ' from oClaim before this block ran.
                oClaim = Nothing
                oRow = Nothing
            End Try
        End Function


        ''' <summary>
        ''' Drops the application and user references and disposes the vendor and fund-program
        ''' sources, the backing table and the claim-type setup; the individual claims in the list
        ''' are not disposed here.
        ''' </summary>
        Public Sub Dispose() Implements System.IDisposable.Dispose

            Me._oMyApplication = Nothing
            oUser = Nothing

            If Me._oVendors IsNot Nothing Then
                Me._oVendors.Dispose()
                Me._oVendors = Nothing
            End If

            If Me._oFundPrograms IsNot Nothing Then
                Me._oFundPrograms.Dispose()
                Me._oFundPrograms = Nothing
            End If

            If Me.oMyData IsNot Nothing Then
                Me.oMyData.Dispose()
                Me.oMyData = Nothing
            End If

            If Me._oClaimTypeSetup IsNot Nothing Then
                ' ClaimTypeSupport is disposed through a cast to WelleFen.Base, so that type must
                ' derive from it or the cast throws.
                DirectCast(Me._oClaimTypeSetup, DrateRex.BL.WelleFen.Base).Dispose()
                Me._oClaimTypeSetup = Nothing
            End If

        End Sub

    End Class 'Claims

End Namespace
