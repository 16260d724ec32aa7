' Computes the regular energy-assistance benefit for one application from a table of matrix rows,
' and writes points, adders, statuses and the benefit back onto the application object. The
' constructor loads the table and adds a PointAward column. RecalcMatrix then picks a points-based
' or fuel-based calculation from the user's licence. The points path scores each matching row,
' sums the points, turns them into a money award, and then applies caps, summer-fill replacement
' and application-date rules. Both paths share a flag that blocks re-entry, and both end by
' validating the application's referrals.
Imports DrateRex.BL.WelleFen.Base

Namespace App
Public Class Matrix
    Inherits DrateRex.BL.WelleFen.Base

#Region " Declarations " '=======================================================

    Private WithEvents oUsers As RIAAUser.User
    ''' <summary>
    ''' The application whose fields every calculation reads and overwrites. Dispose clears this
    ''' reference.
    ''' </summary>
    Private _oMyApp As Application
    ''' <summary>
    ''' Set only when the application has a Referrals object at construction time.
    ''' </summary>
    Private _oMyRef As Referrals
    ''' <summary>
    ''' While True, RecalcMatrix returns at once and leaves every stored value on the application
    ''' unchanged.
    ''' </summary>
    Private _bSkipCalc As Boolean = False
    ''' <summary>
    ''' Re-entry guard shared by both calculation paths. A call that arrives while a calculation is
    ''' running returns without doing anything.
    ''' </summary>
    Private _bDoingCalc As Boolean = False
    Private _Agency As New AlleRix.Agency(True)
#End Region

#Region " Properties "  '==============================================================
    ''' <summary>
    ''' Setting True only suppresses calculation. Setting False runs a recalculation straight away,
    ''' passing False so that the application's EAP and summer statuses are not rewritten.
    ''' </summary>
    Public Property SkipCalculation() As Boolean
        Get
            Return _bSkipCalc
        End Get
        Set(ByVal Value As Boolean)
            _bSkipCalc = Value
            If Value = False Then
                Me.RecalcMatrix(False)
            End If
        End Set
    End Property

#End Region

#Region " New " '============================================================================
    ''' <summary>
    ''' The SkipCalculation argument is stored directly without running a calculation. A caller must
    ''' clear it through the property, or call RecalcMatrix, to get results.
    ''' </summary>
    Public Sub New(ByRef oApplication As Application, Optional ByVal SkipCalculation As Boolean = False)
        MyBase.New()

        _oMyApp = oApplication

        If Not oApplication.Referrals Is Nothing Then _oMyRef = oApplication.Referrals

        _bSkipCalc = SkipCalculation

        ' LoadData must run first, because it assigns oMyData, the table that the next lines
        ' extend.
        LoadData()

        ' PointAward is added in memory only. It holds each row's score from the latest
        ' calculation and starts at 0, so a row the calculation never touches still adds nothing.
        Dim oCol As New DataColumn("PointAward", Type.GetType("System.Int32"))
        oCol.DefaultValue = 0
        oMyData.Columns.Add(oCol)

    End Sub
#End Region

#Region " Methods "  '========================================================================

    ''' <summary>
    ''' Entry point for recalculation. It does nothing while calculation is skipped. Otherwise it
    ''' dispatches on the licence string, and the flag decides whether the EAP and summer statuses
    ''' are reset from the income level.
    ''' </summary>
    Public Sub RecalcMatrix(Optional ByVal bSetEAPStatus As Boolean = True)
        If _bSkipCalc Then Exit Sub

        ' Every licence except "EvvaRex" uses the points matrix.
        Select Case oUser.UserLicense
            Case "Brirotra"
                CalcPointsMatrix(bSetEAPStatus)
            Case "EvvaRex"
                CalcFuelMatrix(bSetEAPStatus)
            Case Else
                CalcPointsMatrix(bSetEAPStatus)
        End Select
    End Sub

    Private Sub CalcPointsMatrix(Optional ByVal bSetEAPStatus As Boolean = True)
        ' This runs before either early exit, so it takes effect even for applications without an
        ' EAP application or during a recalculation already in progress.
        _oMyApp.SetCountyRegionalDifferenceAdder()

        Dim oRow As DataRow = Nothing
        Dim iTotal As Integer = 0
        Dim decIncome As Decimal = _oMyApp.IncomeLevel
        Dim bInSSI As Boolean = False
        Dim oMember As Member = Nothing
        Dim decEAPAward As Double = 0
        Dim dblSummerFill As Double = 0
        Dim oAgency As New AlleRix.Agency

        Dim bShouldgetEAP As Boolean = False
        Dim bShouldgetLIHEAP As Boolean = False

        'Doesn't qualify for EAP

        If Not _oMyApp.HasEAPApp Then Exit Sub

        'in the middle of trying to process
        If _bDoingCalc Then Exit Sub

        Try
            _bDoingCalc = True
            If bSetEAPStatus Then
                ' Income level above 150 denies EAP and both summer programs. At 150 or below, EAP
                ' is approved, and a summer status is changed only when it was Denied.
                If decIncome > 150 Then
                    _oMyApp.EAPStatus = _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusDenied)  'Not Eligible
                    _oMyApp.SummerCoolStatus = _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.SummerCoolAppStatusDenied)
                    _oMyApp.SummerFillStatus = _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.SummerFillAppStatusDenied)
                Else
                    If _oMyApp.ApplicationDate >= #10/1/2005# Then
                        If decIncome <= 150 Then bShouldgetEAP = True
                    Else
                        If decIncome <= 125 Then bShouldgetEAP = True
                    End If
                    If bShouldgetEAP Then
                        _oMyApp.EAPStatus = _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusApproved)  'Qualified
                        ' Summer statuses move only from Denied to Not Applying For. Any other
                        ' status a user has set is kept.
                        If _oMyApp.SummerCoolStatus = _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.SummerCoolAppStatusDenied) Then _oMyApp.SummerCoolStatus = _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.SummerCoolAppStatusNotApplyingFor)
                        If _oMyApp.SummerFillStatus = _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.SummerFillAppStatusDenied) Then _oMyApp.SummerFillStatus = _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.SummerFillAppStatusNotApplyingFor)
                    End If
                End If
            End If

            ' Marks the household when any member's income-type key string contains the
            ' employment-earnings key or the self-employment key. The match is a text search for
            ' the key's string form.
            For Each oMember In _oMyApp.Members
                If oMember.IncomeTypeKeysString.IndexOf(_oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.IncomeEmploymentEarnings).ToString) >= 0 Or _
                oMember.IncomeTypeKeysString.IndexOf(_oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.IncomeSelfEmployment).ToString) >= 0 Then
                    bInSSI = True
                End If
            Next
            ' The head of household is checked separately from the Members collection with the
            ' same test.
            If _oMyApp.HOH.IncomeTypeKeysString.IndexOf(_oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.IncomeEmploymentEarnings).ToString) >= 0 Or _
            _oMyApp.HOH.IncomeTypeKeysString.IndexOf(_oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.IncomeSelfEmployment).ToString) >= 0 Then
                bInSSI = True
            End If
            Dim oRows() As DataRow

            ' Later program years read only rows tagged with their own year. Earlier years read
            ' rows whose year is null.
            If _oMyApp.ProgramYear >= 2009 Then
                oRows = Me.oMyData.Select("EAPProgramYear=" & _oMyApp.ProgramYear.ToString)
            Else
                oRows = Me.oMyData.Select("EAPProgramYear Is Null")
            End If

            For Each oRow In oRows
                ' Reset first, so a row that fails the eligibility test below keeps 0 and no award
                ' from a previous run lingers.
                oRow("PointAward") = 0

                'only do points if is eligible for EAP and is not 
                If decIncome <= 150 And _oMyApp.EAPStatus <> _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusDenied) And _oMyApp.OwnershipType <> _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.OwnershipShelter) And _
                (Not (_oMyApp.HeatIncludedInRent And _oMyApp.ElectricIncludedInRent) Or _oMyApp.ProgramYear < 2011) Then

                    ' MatrixInternalId chooses the rule for each row. Except for the income row
                    ' and the blocks that follow, a row either earns its stored PointValue or
                    ' stays at 0.
                    Select Case CInt(oRow.Item("MatrixInternalId"))

                        Case 1  'Income
                            ' The income assignments run in order, and later ones override earlier
                            ' ones. Example: level 130 with a recent application date gets 1 here,
                            ' and the ladder below leaves it at 1. Level 40 gets 5 from the
                            ' ladder.
                            If decIncome > 125 Then
                                oRow("PointAward") = 0
                            End If
                            'special review applications within the date range
                            If decIncome <= 150 And decIncome > 125 And _
                            _oMyApp.SpecialReview = True And _
                            _oMyApp.ApplicationDate >= #11/1/2002# And _
                            _oMyApp.ApplicationDate < #10/1/2005# Then
                                oRow("PointAward") = 2
                            End If
                            'catch all others between 125 and 150
                            If decIncome <= 150 And decIncome > 125 And _
                            _oMyApp.ApplicationDate >= #10/1/2006# Then
                                oRow("PointAward") = 1
                            End If

                            If decIncome > 100 And decIncome <= 125 Then
                                oRow("PointAward") = 2
                            ElseIf decIncome > 75 And decIncome <= 100 Then
                                oRow("PointAward") = 3
                            ElseIf decIncome > 50 And decIncome <= 75 Then
                                oRow("PointAward") = 4
                            ElseIf decIncome >= 0 And decIncome <= 50 Then
                                oRow("PointAward") = 5
                            End If

                            ' These two program years use a ladder one point higher. Example:
                            ' level 130 gives 2 and level 40 gives 6.
                            If _oMyApp.ProgramYear = 2010 OrElse _oMyApp.ProgramYear = 2011 Then
                                If decIncome > 125 And decIncome <= 150 Then

                                    oRow("PointAward") = 2
                                ElseIf decIncome > 100 And decIncome <= 125 Then
                                    oRow("PointAward") = 3
                                ElseIf decIncome > 75 And decIncome <= 100 Then
                                    oRow("PointAward") = 4
                                ElseIf decIncome > 50 And decIncome <= 75 Then
                                    oRow("PointAward") = 5
                                ElseIf decIncome >= 0 And decIncome <= 50 Then
                                    oRow("PointAward") = 6
                                End If
                            End If

                            ' From this program year on, a coarser ladder replaces everything
                            ' above. Example: level 80 fails the first test and passes the second,
                            ' giving 4. A negative level gives 6 here, although the ladders above
                            ' left it at 0.
                            If _oMyApp.ProgramYear >= 2012 Then
                                If decIncome <= 50 Then
                                    oRow("PointAward") = 6
                                ElseIf decIncome <= 100 Then
                                    oRow("PointAward") = 4
                                ElseIf decIncome <= 150 Then
                                    oRow("PointAward") = 2
                                Else
                                    oRow("PointAward") = 0
                                End If
                            End If


                        Case 2  'Unearned Income
                            ' Awarded only when there is annual income, the earned/self-employment
                            ' marker is set, and UseUnearnedIncome is False.
                            If _oMyApp.AnnualIncome > 0 And bInSSI And _oMyApp.UseUnearnedIncome = False Then
                                oRow("PointAward") = oRow.Item("PointValue")
                            End If

                        Case 3  'earned Income
                            ' Awarded when there is annual income and either the marker is clear,
                            ' or the marker is set and UseUnearnedIncome is True. So for a
                            ' household with income, this row and the previous one never both
                            ' score.
                            If _oMyApp.AnnualIncome > 0 And bInSSI = False Then
                                oRow("PointAward") = oRow.Item("PointValue")
                            ElseIf _oMyApp.AnnualIncome > 0 And bInSSI And _oMyApp.UseUnearnedIncome = True Then
                                oRow("PointAward") = oRow.Item("PointValue")
                            End If

                        Case 15    'Has Income
                            ' Awarded to every eligible application, whatever its income.
                            oRow("PointAward") = oRow.Item("PointValue")
                        Case 4  'Singlefamily
                            If _oMyApp.DwellingType = _oMyApp.Codes.KeyByInternalID(76) _
                            OrElse _oMyApp.DwellingType = _oMyApp.Codes.KeyByInternalID(400) Then
                                oRow("PointAward") = oRow.Item("PointValue")
                            End If

                        Case 5  'multifamily
                            If _oMyApp.DwellingType = _oMyApp.Codes.KeyByInternalID(77) Then
                                oRow("PointAward") = oRow.Item("PointValue")
                            End If

                        Case 6  'mobilehome
                            If _oMyApp.DwellingType = _oMyApp.Codes.KeyByInternalID(78) Then
                                oRow("PointAward") = oRow.Item("PointValue")
                            End If

                        Case 7  'unsubsidized
                            If _oMyApp.Subsidized = False Then
                                oRow("PointAward") = oRow.Item("PointValue")
                            End If

                        Case 8  'Subsidized and NOT heat included in rent
                            If _oMyApp.Subsidized = True And _oMyApp.HeatIncludedInRent = False Then
                                oRow("PointAward") = oRow.Item("PointValue")
                            End If

                        Case 9  'Subsidized and heat included in rent
                            If _oMyApp.Subsidized = True And _oMyApp.HeatIncludedInRent = True Then
                                oRow("PointAward") = oRow.Item("PointValue")
                            End If

                        Case 10  'vulnerable
                            If _oMyApp.CountDisabled > 0 Or _oMyApp.CountElderly > 0 Or _oMyApp.Count0_5 > 0 Then
                                oRow("PointAward") = oRow.Item("PointValue")
                            End If

                        Case 11  'Contract
                            ' Awarded only when heat is not included in rent and the heat fuel is
                            ' one of the six delivered-fuel codes listed.
                            If _oMyApp.HeatIncludedInRent = False And _
                                (_oMyApp.HeatFuelType = _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeKerosene) Or _
                                _oMyApp.HeatFuelType = _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeLPGas) Or _
                                _oMyApp.HeatFuelType = _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeOil) Or _
                                 _oMyApp.HeatFuelType = _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeWood) Or _
                                _oMyApp.HeatFuelType = _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeCoal) Or _
                                _oMyApp.HeatFuelType = _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeCornPellets)) Then
                                oRow("PointAward") = oRow.Item("PointValue")
                            End If

                        Case 12  'Propane
                            If _oMyApp.HeatIncludedInRent = False And _
                                _oMyApp.HeatFuelType = _oMyApp.Codes.KeyByInternalID(17) Then
                                oRow("PointAward") = oRow.Item("PointValue")
                            End If

                        Case 13  'Gas
                            If _oMyApp.HeatIncludedInRent = False And _
                                _oMyApp.HeatFuelType = _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeNaturalGas) Then
                                oRow("PointAward") = oRow.Item("PointValue")
                            End If


                        Case 14  'Heat included in rent
                            If _oMyApp.HeatIncludedInRent = True Then
                                oRow("PointAward") = oRow.Item("PointValue")
                            End If

                    End Select
                    ' Only rows that passed the eligibility test add to the total.
                    iTotal += oRow("PointAward")
                End If

            Next


            ' Same eligibility test as for the rows. When it fails, the Else branch zeroes points,
            ' both adders, the benefit and the previous summer fill.
            If decIncome <= 150 And _oMyApp.EAPStatus <> _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.EAPAppStatusDenied) And _oMyApp.OwnershipType <> _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.OwnershipShelter) And _
            (Not (_oMyApp.HeatIncludedInRent And _oMyApp.ElectricIncludedInRent) Or _oMyApp.ProgramYear < 2011) Then

                ' In later program years, heat included in rent removes the matrix adder. Together
                ' with ZeroIt below, this leaves only the electric adder in the award.
                If _oMyApp.ProgramYear >= 2011 Then
                    If _oMyApp.HeatIncludedInRent = True Then
                        _oMyApp.MatrixAdder = 0
                    End If

                End If
                ' Starts from the program's electric adder on the user object. It is zeroed below
                ' when electric is included in rent, either for subsidized units without heat
                ' included that applied after a cut-over date, or in any later program year.
                _oMyApp.ElectricAdder = CDec(oUser.ProgramElectricAdder)
                If _oMyApp.Subsidized = True And _oMyApp.HeatIncludedInRent = False And _oMyApp.ElectricIncludedInRent = True And _oMyApp.ApplicationDate >= #10/1/2006# OrElse _oMyApp.ProgramYear >= 2011 AndAlso _oMyApp.ElectricIncludedInRent = True Then
                    _oMyApp.ElectricAdder = 0
                End If


                ' Stored before the award is computed, because the formula reads points back from
                ' the application.
                _oMyApp.MatrixPoints = iTotal
                Dim ZeroIt As Integer
                If _oMyApp.ProgramYear >= 2011 AndAlso _oMyApp.HeatIncludedInRent = True Then
                    ZeroIt = 1
                Else
                    ZeroIt = 0
                End If
                ' Award = points × amount per point (or 0 when ZeroIt is set) + matrix adder +
                ' electric adder. Example: 12 points × 20 + 0 + 25 = 265. IIf evaluates both
                ' branches before choosing one.
                decEAPAward = IIf(ZeroIt <> 0, 0, (CDec(_oMyApp.MatrixPoints) * _oMyApp.MatrixAmountPer)) + _oMyApp.MatrixAdder + _oMyApp.ElectricAdder

                'LIHGP -- cap the award for subsidized housing with heat included in rent
                If _oMyApp.Subsidized = True And _oMyApp.HeatIncludedInRent = True And _oMyApp.ApplicationDate >= #11/1/1999# Then
                    ' Subsidized units with heat included in rent are capped. Example: 265 becomes
                    ' 100 in later program years and 50 in earlier ones.
                    If _oMyApp.ProgramYear >= 2009 Then
                        If decEAPAward > 100 Then
                            decEAPAward = 100
                        End If
                    Else
                        If decEAPAward > 50 Then
                            decEAPAward = 50
                        End If
                    End If
                End If

                ' Runs after the cap, so with heat and electric both included in rent, a
                ' subsidized application ends at 0 whatever the cap allowed.
                If _oMyApp.Subsidized = True And _oMyApp.HeatIncludedInRent = True And
                _oMyApp.ElectricIncludedInRent = True And _oMyApp.ApplicationDate >= #10/1/2006# Then
                    decEAPAward = 0
                End If


                ' A previous summer fill is considered only for applications dated after a
                ' cut-over. For older ones it stays 0, and the next block is skipped.
                If _oMyApp.ApplicationDate >= #11/1/2000# Then
                    dblSummerFill = _oMyApp.PreviousSummerFill
                End If

                'subtract out the summerfill amount
                If dblSummerFill > 0 And decEAPAward > 0 Then

                    ' When a summer fill was paid and an award remains, the award is set to a
                    ' fixed amount by program year. In the latest years it is the electric adder,
                    ' or 0 when electric is included in rent.
                    If _oMyApp.ProgramYear >= 2009 Then
                        If _oMyApp.ProgramYear >= 2011 Then
                            decEAPAward = IIf(_oMyApp.ElectricIncludedInRent, 0, _oMyApp.ElectricAdder)
                        Else
                            decEAPAward = 100
                        End If
                    Else
                        decEAPAward = 50
                    End If

                End If

                If _oMyApp.ApplicationDate >= #11/1/2001# And _oMyApp.ApplicationDate < #6/1/2001# Then
                    decEAPAward = System.Math.Round(decEAPAward * 1.1, 0)

                End If
                If _oMyApp.ApplicationDate >= #10/1/2001# And _oMyApp.ApplicationDate < #6/1/2001# Then

                    If _oMyApp.HeatFuelType = _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeKerosene) Or _
                    _oMyApp.HeatFuelType = _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeLPGas) Or _
                    _oMyApp.HeatFuelType = _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeOil) Or _
                    _oMyApp.HeatFuelType = _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeCoal) Then
                        decEAPAward += 200
                    ElseIf Not (_oMyApp.Subsidized = True And _oMyApp.HeatIncludedInRent = True) And _
                    (_oMyApp.HeatFuelType = _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeNaturalGas) Or _
                    _oMyApp.HeatFuelType = _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeElectric)) Then
                        Select Case _oMyApp.MatrixPoints
                            Case 13, 14
                                decEAPAward += 150
                            Case 15, 16
                                decEAPAward += 175
                            Case Is > 16
                                decEAPAward += 200
                        End Select
                    End If


                End If

                ' Within one application window, applications with more than 14 points that are
                ' not subsidized with heat included get a flat supplement: 200 for the four
                ' delivered fuels listed, or 165 for natural gas or electric.
                If _oMyApp.ApplicationDate >= #10/1/2002# And _oMyApp.ApplicationDate < #6/1/2003# And (_oMyApp.MatrixPoints > 14 And Not (_oMyApp.Subsidized = True And _oMyApp.HeatIncludedInRent = True)) Then
                    If _oMyApp.HeatFuelType = _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeKerosene) _
                    Or _oMyApp.HeatFuelType = _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeLPGas) _
                    Or _oMyApp.HeatFuelType = _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeOil) _
                    Or _oMyApp.HeatFuelType = _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeCoal) Then
                        decEAPAward += 200
                    ElseIf _oMyApp.HeatFuelType = _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeNaturalGas) _
                    Or _oMyApp.HeatFuelType = _oMyApp.Codes.KeyByInternalID(Codes.CommonInternalIDs.HeatFuelTypeElectric) Then
                        decEAPAward += 165
                    End If


                End If

                'applications in the program year dated between June and September get no regular benefit
                If _oMyApp.ProgramYear = Year(_oMyApp.ApplicationDate) AndAlso (Month(_oMyApp.ApplicationDate) >= 6 And Month(_oMyApp.ApplicationDate) <= 9) Then
                    If _oMyApp.ProgramYear = 2014 AndAlso Year(_oMyApp.ApplicationDate) = 2014 AndAlso Month(_oMyApp.ApplicationDate) = 6 AndAlso Microsoft.VisualBasic.Day(_oMyApp.ApplicationDate) <= 13 Then
                        _oMyApp.BenefitRegular = decEAPAward
                    Else
                        _oMyApp.BenefitRegular = 0
                    End If
                Else
                    _oMyApp.BenefitRegular = decEAPAward
                End If
            Else
                'if client is not qualified, set matrix points and rank to zero
                _oMyApp.MatrixPoints = 0
                _oMyApp.ElectricAdder = 0
                _oMyApp.MatrixAdder = 0
                _oMyApp.BenefitRegular = 0
                _oMyApp.PreviousSummerFill = 0
            End If
            ' Cleared only on normal completion.
            _bDoingCalc = False
        Finally
            ' Runs after each calculation attempt that gets past the early exits, including one
            ' that throws.
            _oMyApp.Referrals.Validate()
            If Not oAgency Is Nothing Then
                oAgency.Dispose()
                oAgency = Nothing

            End If
            If Not oMember Is Nothing Then
                oMember = Nothing
            End If
            If Not oRow Is Nothing Then
                oRow = Nothing
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Fuel-table path. It neither reads nor writes statuses and uses no points rows. It looks up a
    ''' single benefit amount by program year, heat fuel, household size and annual income, then
    ''' derives the regular benefit from it.
    ''' </summary>
    Private Sub CalcFuelMatrix(Optional ByVal bSetEAPStatus As Boolean = True)
        Dim oRow As DataRow = Nothing
        Dim iTotal As Integer = 0
        Dim decIncome As Decimal = _oMyApp.IncomeLevel
        Dim bInSSI As Boolean = False
        Dim oMember As Member = Nothing
        Dim dblEAPAward As Double = 0
        Dim dblSummerFill As Double = 0
        Dim oAgency As New AlleRix.Agency
        Dim bShouldgetEAP As Boolean = False
        Dim bShouldgetLIHEAP As Boolean = False
        Dim strFilter As String = ""
        Dim decFuelBenefitAmount As Decimal = 0

        'Doesn't qualify for EAP
        If Not _oMyApp.HasEAPApp Then Exit Sub

        'in the middle of trying to process
        If _bDoingCalc Then Exit Sub

        Try
            _bDoingCalc = True
            ' Program years up to 2009 all use the 2009 rows of the fuel table.
            If _oMyApp.ProgramYear > 2009 Then
                strFilter = "EAPProgramYear=" & _oMyApp.ProgramYear.ToString
            Else
                strFilter = "EAPProgramYear=2009"
            End If

            ' Values are joined into the filter with ToString, so each bound must format as
            ' something the DataTable expression parser accepts.
            strFilter &= " AND HeatFuelCK=" & _oMyApp.HeatFuelType.ToString
            ' Household size is the Members count, and both the minimum and maximum member bounds
            ' are inclusive.
            strFilter &= " AND MinimumMembers<=" & _oMyApp.Members.Count.ToString
            strFilter &= " AND MaximumMembers>=" & _oMyApp.Members.Count.ToString
            strFilter &= " AND MinimumIncome<=" & _oMyApp.AnnualIncome.ToString
            strFilter &= " AND MaximumIncome>=" & _oMyApp.AnnualIncome.ToString
            ' Only the first match is used. With no match, MatrixPoints stays 0, so the basic
            ' benefit (amount per point times points) is 0.
            _oMyApp.MatrixPoints = 0
            For Each oFuelRow As DataRow In _oMyApp.FuelMatrix.ObjectData.Select(strFilter)

                _oMyApp.MatrixPoints = 1
                ' With a match, points become 1, so the basic benefit equals this row's
                ' BenefitAmount.
                _oMyApp.MatrixAmountPer = oFuelRow("BenefitAmount")
                Exit For
            Next
            ' Adds both adders to the basic benefit and subtracts the previous summer fill.
            ' Example: 400 + 25 + 0 − 100 = 325.
            _oMyApp.BenefitRegular = _oMyApp.BasicBenefit + CDbl(_oMyApp.ElectricAdder) + CDbl(_oMyApp.MatrixAdder) - CDbl(_oMyApp.PreviousSummerFill)

            _bDoingCalc = False
        Finally
            ' As in the points path, this runs whether the block completes or throws.
            _oMyApp.Referrals.Validate()
            If Not oAgency Is Nothing Then
                oAgency.Dispose()
                oAgency = Nothing

            End If
            If Not oMember Is Nothing Then
                oMember = Nothing
            End If
            If Not oRow Is Nothing Then
                oRow = Nothing
            End If

        End Try

    End Sub

#End Region

#Region " Data Functions " '========================================================================

    ''' <summary>
    ''' Reads a DataSet from the file named by the "matrixdata" setting under AppPath, and keeps its
    ''' EAPMatrix table as this object's data. Every calculation filters that table.
    ''' </summary>
    Private Sub LoadData()
        Dim sSQL As String = ""
        Dim odsData As DataSet

        odsData = GetDS(AppPath & oUser.ApplicationSettings("matrixdata"))

        oMyData = odsData.Tables("EAPMatrix")

    End Sub

#End Region

#Region " Dispose "  '==================================================================

    ''' <summary>
    ''' Drops the references to the application and its referrals before the base class disposes its
    ''' own state. Calling RecalcMatrix after this would hit a released application reference.
    ''' </summary>
    Public Overloads Sub Dispose()

        If Not _oMyRef Is Nothing Then _oMyRef = Nothing

        If Not _oMyApp Is Nothing Then _oMyApp = Nothing
        MyBase.Dispose()
    End Sub

#End Region

End Class
End Namespace
