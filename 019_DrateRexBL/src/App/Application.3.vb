#Region " Option Statements "

Option Explicit On
Option Strict Off

#End Region

#Region " Imports Statements "


#End Region

Namespace App
    Partial Public Class Application
        Inherits WelleFen.Base

#Region " Constants "

#End Region

#Region " Enumerations "

#End Region

#Region " Events "

#End Region

#Region " Public Properties "

        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property NoMail() As Boolean
            Get
                ' Reading stores False into a null column, so a later save writes False rather
                ' than null.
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

        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property Interviewer() As String
            Get
                ' Under late binding, appending "" turns a DBNull column into an empty string.
                ' Unlike the Boolean getters, nothing is written back to the row.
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
        ''' Read-only. The date can only be set through the row itself or by the default stored on
        ''' first read.
        ''' </summary>
        <AppType(AppTypes.SharedApp), ChangesData(True)> _
        Public ReadOnly Property ApplicationDate() As Date
            Get
                ' The first read of a null date stores today's date. That date then fixes which
                ' poverty guideline IncomeLevel uses.
                If _oMyRow.Item("dteApplication") Is DBNull.Value Then _oMyRow.Item("dteApplication") = Date.Today
                Return CType(_oMyRow.Item("dteApplication"), Date)
            End Get
        End Property
        <AppType(AppTypes.SharedApp), ChangesData(False)> _
        Public ReadOnly Property ApplicationDateFormatted() As String
            Get
                Dim sDateFormatted As String
                ' "d" is the short date pattern of the current culture, so the text varies by
                ' machine settings.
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
        <AppType(AppTypes.SharedApp), ChangesData(False)> _
        Public ReadOnly Property IncomeTypesString() As String
            Get
                Return CType(_oMyRow.Item("IncomeTypesString") + "", String)
            End Get
        End Property
        ''' <summary>
        ''' This setter and the next do not call MarkDirty, so changing them alone does not flag the
        ''' object.
        ''' </summary>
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
        ''' No DBNull default here. The column must hold a value or the cast fails. The setter does
        ''' not call MarkDirty.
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
        ''' Same rule as MatrixAdder: the column must be non-null, and setting it does not mark the
        ''' object dirty.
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
        ''' IIf is an ordinary function, so MatrixAmountPer * MatrixPoints is evaluated even when
        ''' heat is included. Both columns must hold usable values in every case. From ProgramYear
        ''' 2011 on, included heat forces the benefit to 0. Otherwise 12.50 per point * 8 points =
        ''' 100.
        ''' </summary>
        <ChangesData(False), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property BasicBenefit() As Double
            Get
                'Heat Included check
                Return CType(IIf(_oMyRow.Item("HeatIncluded") = True AndAlso _oMyRow.Item("ProgramYear") >= 2011, 0, _oMyRow.Item("MatrixAmountPer") * _oMyRow.Item("MatrixPoints")), Double)
            End Get
        End Property
        ''' <summary>
        ''' The column must be non-null to read. The setter does not mark the object dirty.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public Property ElectricAdder() As Decimal
            Get
                Return CType(_oMyRow.Item("ElectricAdder"), Decimal)
            End Get
            Set(ByVal Value As Decimal)
                _oMyRow.Item("ElectricAdder") = Value
            End Set
        End Property
        <AppType(AppTypes.SharedApp), ChangesData(False)> _
        Public ReadOnly Property BenefitRemaining() As Decimal
            Get
                ' Nothing bounds this from below, so heating and electric claims above BenefitEAP
                ' give a negative remainder. Example: 400 - 150 = 250.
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
        ''' Looks up the poverty guideline for ApplicationDate, so reading this can store today's
        ''' date into a null dteApplication first. Example: 4 members, PerPerson 4480 and Amount
        ''' 13590 give a threshold of 3 * 4480 + 13590 = 27030. Annual income 20000 then gives 20000
        ''' / 27030 * 100 = 73.99.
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

                        ' A zero threshold leaves the result at 0 instead of dividing by zero.
                        If dPoverty <> 0 Then
                            ' (Rounded Annual Countable Income / Rounded Poverty Threshold) x 100
                            dResult = (Math.Round(Me.AnnualIncome) / Math.Round(dPoverty)) * 100D
                        End If
                    End If
                    ' Caches the last per-family and per-person guideline amounts in fields so
                    ' other members can read the figures this result was based on.
                    _nLastPovertyPerFamilyAmount = oDetail.Amount
                    _nLastPovertyPerPersonAmount = oDetail.PerPerson
                    ' Assigning to the property name sets the return value. Math.Round on Decimal
                    ' rounds half to even, both here and on the income and threshold above, so
                    ' 20000.5 rounds to 20000.
                    IncomeLevel = Math.Round(dResult, 2)
                Finally
                    oDetail = Nothing

                End Try
            End Get
        End Property
        <ChangesData(False), AppType(AppTypes.SharedApp)> _
Public ReadOnly Property IncomeLevelDisplay() As String
            Get
                Dim sRet As String
                Dim dValue As Decimal = IncomeLevel
                ' Program year 2012 uses four bands and every other year uses five. This reads the
                ' _ProgramYear field, not the ProgramYear property. Band limits are inclusive:
                ' 50.00 is "Up to 50%" and 50.01 is "51% - 100%".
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
                    ' Values between band labels fall into the next band up. For example, 75.5
                    ' shows as "76% - 100%".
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
        ''' Backed by a field, not the row, so the value is not saved with the application.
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
        ''' Reading stores an empty string into a null column.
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
        ''' Read-only, yet reading stores 0 into a null column.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.SharedApp)> _
        Public ReadOnly Property VendorSponsoredProgramKey() As Integer
            Get
                If _oMyRow.Item("VendorSponsoredProgramKey") Is DBNull.Value Then _oMyRow.Item("VendorSponsoredProgramKey") = 0
                Return CType(_oMyRow.Item("VendorSponsoredProgramKey"), Integer)
            End Get
        End Property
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
        ''' -1 means no vendor. It is returned for a null column without being stored.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.EAPApp)> _
        Public Property ElectricEAPVendorKey() As Integer
            Get
                If _oMyRow.Item("ElectricEAPVendorKey") Is DBNull.Value Then Return -1
                Return Convert.ToInt32(_oMyRow.Item("ElectricEAPVendorKey"))
            End Get
            Set(ByVal Value As Integer)
                _oMyRow.Item("ElectricEAPVendorKey") = Value
                ' Runs after the key is stored, so the flag always reflects the new vendor.
                UpdateHasVendorSponsored(Value)
                MarkDirty()
            End Set
        End Property
        ''' <summary>
        ''' Recomputes HasVendorSponsoredProgram from the agency's sponsored programs for this
        ''' vendor and program year. _oAgencyVendorSponsoredPrograms must be loaded before any
        ''' vendor key is set.
        ''' </summary>
        Private Sub UpdateHasVendorSponsored(ByVal EAPVendorKey As Integer)
            Dim orv As DataView
            orv = New DataView(_oAgencyVendorSponsoredPrograms.ObjectData)
            With orv
                .RowFilter = "EAPVendorKey = " & EAPVendorKey.ToString() & " AND ProgramYear = " & Me.ProgramYear.ToString()
                If .Count > 0 Then
                    ' Each matching row overwrites the flag, so with several matches the last row
                    ' in view order decides.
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
        ''' Only UpdateHasVendorSponsored sets this. It is kept in a field, not in the row, so it is
        ''' not saved with the row.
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
        ''' And evaluates both operands, so IsEAPEnabled is always read.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.EAPApp)> _
        Public ReadOnly Property CFLEnabled() As Boolean
            Get
                Return IsEAPEnabled And HasVendorSponsoredProgram
            End Get
        End Property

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
        ''' Read-only here. A null column reads as an empty string without being written back.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.EAPApp)> _
        Public ReadOnly Property ElectricAccountNumber() As String
            Get
                If _oMyRow.Item("ElectricAccountNumber") Is DBNull.Value Then Return ""
                Return CType(_oMyRow.Item("ElectricAccountNumber"), String)
            End Get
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
        ''' A null column reads as 0 without storing anything. The same applies to AverageUnitRate
        ''' and AnnualUnitUsage.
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
        ''' Tri-state value: -1 for unanswered, 1 for yes and 0 for no. Validation runs only while
        ''' _bOkToValidate is set.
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
                ' The integer is stored into a column that the getter compares with True.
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
        ''' -1 stands for a null denial key and is not written back. The same rule applies to
        ''' EVClaimDenialKey.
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
        ''' EAPStatus drives the other validations and the matrix. The order matters: the row is
        ''' updated and marked dirty before the validator and claims read it back.
        ''' </summary>
        <ChangesData(True), AppType(AppTypes.EAPApp)> _
        Public Property EAPStatus() As Integer
            Get
                If _oMyRow.Item("EAPApplicationStatus") Is DBNull.Value Then _oMyRow.Item("EAPApplicationStatus") = 0
                Return CType(_oMyRow.Item("EAPApplicationStatus"), Integer)
            End Get
            Set(ByVal Value As Integer)
                _oMyRow.Item("EAPApplicationStatus") = Value
                ' Any status other than not-applying sets HasEAPApp to True. Nothing here sets it
                ' back to False when the status later returns to not-applying.
                If Not Value = _nEAPNotApplyingFor Then
                    _oMyRow.Item("HasEAPApp") = True
                End If

                MarkDirty()
                ShouldCalcPrevSummerFill = True
                If Not _oValidator Is Nothing Then
                    ' StatusChanged runs first so the validations after it see the new status.
                    _oValidator.StatusChanged()
                    _oValidator.ValidateDwellingType()
                    _oValidator.ValidatePrimaryHeatSource()
                    'Validates income when the application status changes to Approved, Approved on Hold or Did not Pay
                    _oValidator.ValidateIncomeLevelEAPStatus()
                    ' Claim revalidation is skipped when no claims collection is attached.
                    If Not (Me.Claims Is Nothing) Then
                        'When application status changed from Denied/Canceled to Did not pay emergency fund, the status of the on hold
                        'claim changed as view only, approved emergency fund status changed as approved, 
                        '.i.e.  vice versa if requires.
                        Me.Claims.ValidateOnHoldClaims()
                        Me.Claims.ValidateEmergencyFunds()
                    End If
                    _oValidator.CheckMemberAgainstIneligibleClients()
                End If
                ' Runs on every status change, even when no validator is set.
                Me.Matrix.RecalcMatrix(False)
            End Set
        End Property
        ''' <summary>
        ''' Notifies the validator only when one is set. Unlike EAPStatus, it does not trigger claim
        ''' checks or a matrix recalculation. The same holds for SummerFillStatus and
        ''' LocalFundingProgram.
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
        <ChangesData(False), AppType(AppTypes.EAPApp)> _
        Public ReadOnly Property AnyEapStatusApproved() As Boolean
            Get
                ' Each internal ID is mapped to a code key through _oCodes before comparing. Or
                ' does not short-circuit, so all four status getters run, and each one writes 0
                ' into a null status column.
                Return EAPStatus = _oCodes.KeyByInternalID(160) Or SummerCoolStatus = _oCodes.KeyByInternalID(195) Or SummerFillStatus = _oCodes.KeyByInternalID(191) Or LocalFundingProgram = _oCodes.KeyByInternalID(231)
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

    End Class

End Namespace
