Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.App
Imports DrateRex.BL.Party
Imports DrateRex.BL.Local
Imports DrateRex.BL.Agency
Imports DrateRex.BL.Security
Imports DrateRex.BL.Fund
Imports DrateRex.BL.Util
Imports DrateRex.BL.Code
Imports DrateRex.BL.Vendor
Imports DrateRex.BL.CymeNia
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.Misc


Partial Public Class Applicationfrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

#Region "Data Members"

#End Region

#Region "Controls"

#End Region

#Region "Methods"

#Region "Binding Methods"


    ''' <summary>
    ''' Binds dwelling, household and intake fields to the application record, then binds their
    ''' enabled or read-only state so the application's flags decide which fields can be edited.
    ''' </summary>
    Private Sub BindDwelling()

        With Me

            ' Combos

            .BindField(.cboDwellingtype, "DataSource", ._oApplication, "PossibleDwellingTypes")
            .cboDwellingtype.DisplayMember = "CodeDescription"
            .cboDwellingtype.ValueMember = "CodeKey"
            ' Value is bound only after DisplayMember and ValueMember are set, so the stored
            ' CodeKey is matched against the CodeKey column. The other code combos below follow
            ' the same order.
            .BindField(.cboDwellingtype, "Value", ._oApplication, "DwellingType")

            .BindField(.cboOwnership, "DataSource", ._oApplication, "PossibleOwnershipTypes")
            .cboOwnership.DisplayMember = "CodeDescription"
            .cboOwnership.ValueMember = "CodeKey"
            .BindField(Me.cboOwnership, "Value", Me._oApplication, "OwnershipType")

            ' Labels
            .BindField(.lblIncomeLevelNumber, "text", ._oApplication, "IncomeLevelDisplay")


            ' Checkboxes

            .BindField(.chkSubsidized, "checked", ._oApplication, "Subsidized")
            .BindField(.chkHeatIncluded, "checked", ._oApplication, "HeatIncludedInRent")
            .BindField(.chkElectricIncluded, "checked", ._oApplication, "ElectricIncludedInRent")

            .BindField(.cboHeatingFuel, "DataSource", ._oApplication, "PossibleHeatFuelTypes")
            .cboHeatingFuel.DisplayMember = "CodeDescription"
            .cboHeatingFuel.ValueMember = "CodeKey"
            .BindField(.cboHeatingFuel, "Value", ._oApplication, "HeatFuelType")

            ' The secondary fuel combo uses the same list as the primary one, so nothing here
            ' stops both from holding the same fuel.
            .BindField(.cboSecondaryFuel, "DataSource", ._oApplication, "PossibleHeatFuelTypes")
            .cboSecondaryFuel.DisplayMember = "CodeDescription"
            .cboSecondaryFuel.ValueMember = "CodeKey"
            .BindField(.cboSecondaryFuel, "Value", ._oApplication, "SecondaryHeatFuelType")

            .BindField(.cboCoolingSource, "DataSource", ._oApplication, "PossiblePrimaryCoolingTypes")
            .cboCoolingSource.DisplayMember = "CodeDescription"
            .cboCoolingSource.ValueMember = "CodeKey"
            .BindField(.cboCoolingSource, "Value", ._oApplication, "PrimaryCoolingType")

            .BindField(.cboFamilyType, "DataSource", ._oApplication, "PossibleFamilyTypes")
            .cboFamilyType.DisplayMember = "CodeDescription"
            .cboFamilyType.ValueMember = "CodeKey"
            .BindField(.cboFamilyType, "Value", ._oApplication, "FamilyType")

            ' Textboxes
            .BindField(.txtApplicationSignedBy, "text", ._oApplication, "SignedBy")

            ' Display and value are both Initials, so the application stores the initials string,
            ' and users who share initials cannot be told apart here.
            .BindField(.cboInterviewer, "DataSource", ._oApplication, "Users")
            .cboInterviewer.DisplayMember = "Initials"
            .cboInterviewer.ValueMember = "Initials"
            .BindField(.cboInterviewer, "Value", ._oApplication, "Interviewer")

            .BindField(.cboRelationshipToHOH, "DataSource", ._oApplication, "PossibleRelationshipTypes")
            .cboRelationshipToHOH.DisplayMember = "CodeDescription"
            .cboRelationshipToHOH.ValueMember = "CodeKey"
            .BindField(.cboRelationshipToHOH, "Value", ._oApplication, "HOHRelationShipToSigner")

            .BindField(.txtSite, "text", ._oApplication, "IntakeLocationDescription")

            .BindField(.cboWhereAppTaken, "DataSource", ._oApplication, "PossibleAppliedAt")
            .cboWhereAppTaken.DisplayMember = "AppliedAtDescription"
            .cboWhereAppTaken.ValueMember = "AppliedAt"
            .BindField(.cboWhereAppTaken, "Value", ._oApplication, "AppliedAt")

            .BindField(.chkDoNotMail, "checked", ._oApplication, "NoMail")

            ' The application date is bound through its text, so the value is converted to and
            ' from a string in both directions.
            .BindField(.txtDteApplication, "text", ._oApplication, "ApplicationDate")

            .BindField(.chkHoosierRX, "checked", ._oApplication, "HoosierRX")
            .BindField(.chkLifeline, "checked", ._oApplication, "LifeLineLinkup")
            .BindField(.YearBuiltNE, "Value", ._oApplication, "YearDwellingBuilt")
            .BindField(.HeatSourceOperableChk, "Checked", ._oApplication, "IsHeatSourceOperable")

        End With

        'enable/disable some fields retrieved from prior year data
        With Me

            ' These fields are locked through IsEAPEnabled. Text editors are instead bound on
            ' ReadOnly to IsEAPReadOnly, so their text can still be selected while editing is
            ' blocked.
            .BindField(.cboDwellingtype, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.cboOwnership, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.chkSubsidized, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.chkHeatIncluded, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.chkElectricIncluded, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.cboHeatingFuel, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.cboSecondaryFuel, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.cboCoolingSource, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.cboWhereAppTaken, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.chkDoNotMail, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.cboInterviewer, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.txtApplicationSignedBy, "readonly", ._oApplication, "IsEAPReadOnly")

            .BindField(.cboRelationshipToHOH, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.txtSite, "readonly", ._oApplication, "IsEAPReadOnly")
            .BindField(.txtDteApplication, "readonly", ._oApplication, "IsEAPReadOnly")
            .BindField(.cboFamilyType, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.chkHoosierRX, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.chkLifeline, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.WaterHeaterInstallationYearTxt, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.HeatSourceInstallationYearTxt, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.YearBuiltNE, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.HeatSourceOperableChk, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.txtAnnualUnitUsage, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.txtAverageUnitRate, "enabled", ._oApplication, "IsEAPEnabled")

        End With

    End Sub

    ''' <summary>
    ''' Binds the enabled state of the utility fields, sets the CFL box from the vendor program key,
    ''' then binds the utility providers.
    ''' </summary>
    Private Sub BindUtilities()
        With Me
            ' The CFL checkbox is enabled through its own CFLEnabled flag, unlike the other
            ' utility fields, which follow IsEAPEnabled.
            .BindField(.CFLChk, "enabled", ._oApplication, "CFLEnabled")
            .BindField(.txtTotalAnnualUtilityCost, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.BudgetBillingCbo, "enabled", ._oApplication, "IsEAPEnabled")

            .BindField(.uCboEVDenialReason, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.uCboHVDenialReason, "enabled", ._oApplication, "IsEAPEnabled")

        End With

        ' This is a one-time assignment, not a binding, so later changes to
        ' VendorSponsoredProgramKey do not update the box, and checking the box does not write
        ' back to the key.
        CFLChk.Checked = Convert.ToBoolean(_oApplication.VendorSponsoredProgramKey)
        BindUtilityProviders()
    End Sub


    ''' <summary>
    ''' Binds the benefit amounts, then builds a filtered copy of the points matrix for the grid
    ''' unless the user's license hides it.
    ''' </summary>
    Private Sub BindMatrix()

        With Me

            .BindField(.chkIncome, "checked", ._oApplication, "UseUnearnedIncome")

            .BindField(.txtTotalPoints, "text", ._oApplication, "MatrixPoints")

            .BindField(.txtDollarsPerPoint, "text", ._oApplication, "MatrixAmountPer")

            .BindField(.txtBasicBenefit, "text", ._oApplication, "BasicBenefit")

            .BindField(.txtRegionDifferential, "text", ._oApplication, "MatrixAdder")

            .BindField(.txtElectricAdder, "text", ._oApplication, "ElectricAdder")

            .BindField(.txtSummerFillPrev, "text", ._oApplication, "PreviousSummerFill")

            .BindField(.txtCrisisEAP, "text", ._oApplication, "BenefitCrisis")

            .BindField(.txtTotalEAP, "text", ._oApplication, "BenefitEAP")

            Dim oMatrixRow As DataRow, dTotalPoints As Decimal

            Dim aMatrixRows() As DataRow
            Dim dtScrubbedMatrix As DataTable

            Dim iSortOrder As Integer = 0
            Dim sLastMatrixCategoryRead As String = ""
            Dim sLastMatrixDescRead As String = ""

            dTotalPoints = 0

            ' String.Equals is case-sensitive, so only this exact license string hides the points
            ' grid and the points-times-dollars controls. In that case the grid is never filled,
            ' but the matrix totals bound above stay bound. oUser must be assigned before this
            ' runs, or the call throws.
            If oUser.UserLicense.Equals("EvvaRex") Then    'issue 2814
                .grdMatrix.Visible = False
                .lblTotalPoints.Visible = False
                .txtTotalPoints.Visible = False
                .lblDollarsPerPoint.Visible = False
                .txtDollarsPerPoint.Visible = False
                .lblTimes.Visible = False
                .lblEquals1.Visible = False
            Else

                ' Both branches set Visible explicitly, so each call shows or hides the controls
                ' for the current user rather than keeping an earlier state.
                .grdMatrix.Visible = True
                .lblTotalPoints.Visible = True
                .txtTotalPoints.Visible = True
                .lblDollarsPerPoint.Visible = True
                .txtDollarsPerPoint.Visible = True
                .lblTimes.Visible = True
                .lblEquals1.Visible = True

                ' From 2009 on, matrix rows are picked by year, so ProgramYear 2011 gives the
                ' filter "EAPProgramYear=2011". Earlier years use only rows whose year is null. If
                ' no rows match, the grid is bound to an empty table with the matrix columns.
                If _oApplication.ProgramYear >= 2009 Then
                    aMatrixRows = _oApplication.Matrix.ObjectData.Select("EAPProgramYear=" + _oApplication.ProgramYear.ToString)
                Else
                    aMatrixRows = _oApplication.Matrix.ObjectData.Select("EAPProgramYear Is Null")
                End If
                ' Clone copies only the schema, so the grid sees just the rows imported below and
                ' not the full matrix table.
                dtScrubbedMatrix = _oApplication.Matrix.ObjectData.Clone

                For Each oMatrixRow In aMatrixRows
                    ' "And" does not short-circuit, so the category column is read even for years
                    ' before 2012. From 2012 on, Income Status rows are left out of the grid
                    ' entirely and also do not update sLastMatrixCategoryRead.
                    If _oApplication.ProgramYear >= 2012 And oMatrixRow.Item("MatrixCategoryDesc").ToString = "Income Status" Then
                        ' Do nothing - Do not Show Income status Questions (Income status should only show when
                        ' income status question is asked on matrix sheet.  We always ask it in 2012).
                    Else
                        ' This writes "" into the row of Matrix.ObjectData itself, before the row
                        ' is imported into the copy, so the application's matrix data loses the
                        ' repeated category text as well. Only runs of consecutive rows are
                        ' collapsed. For example, categories A, A, B, A display as A, "", B, A,
                        ' because the last A does not follow another A.
                        If oMatrixRow.Item("MatrixCategoryDesc") = sLastMatrixCategoryRead Then
                            oMatrixRow.Item("MatrixCategoryDesc") = ""
                        Else
                            sLastMatrixCategoryRead = oMatrixRow.Item("MatrixCategoryDesc")
                        End If

                        dtScrubbedMatrix.ImportRow(oMatrixRow)
                    End If
                Next

                ' ImportRow keeps each row's RowState, and rows edited above arrive as Modified.
                ' AcceptChanges resets the copy so the grid starts with no pending changes.
                dtScrubbedMatrix.AcceptChanges()
                .grdMatrix.DataSource = dtScrubbedMatrix
                .grdMatrix.DataBind()

            End If


            ' The same IncomeLevelDisplay is also shown on the dwelling section's label, so both
            ' labels always agree.
            .BindField(.lblMatrixIncomeLevelNum, "text", ._oApplication, "IncomeLevelDisplay")

            .BindField(.txtCrisisEAP, "readonly", ._oApplication, "IsEAPReadOnly")
            .BindField(.chkIncome, "enabled", ._oApplication, "IsEAPEnabled")

        End With

    End Sub

    ''' <summary>
    ''' Binds the program status combos, household counts and program flags, each locked by
    ''' IsEAPEnabled.
    ''' </summary>
    Private Sub BindAppStatus()

        With Me

            .BindField(.cboEAPStatus, "DataSource", ._oApplication, "PossibleEAPApplicationStatusTypes")
            .cboEAPStatus.DisplayMember = "CodeDescription"
            .cboEAPStatus.ValueMember = "CodeKey"
            .BindField(.cboEAPStatus, "Value", ._oApplication, "EAPStatus")

            .BindField(.cboSummerFillStatus, "DataSource", ._oApplication, "PossibleSummerFillApplicationStatusTypes")
            .cboSummerFillStatus.DisplayMember = "CodeDescription"
            .cboSummerFillStatus.ValueMember = "CodeKey"
            .BindField(.cboSummerFillStatus, "Value", ._oApplication, "SummerFillStatus")

            .BindField(.cboSummerCoolStatus, "DataSource", ._oApplication, "PossibleSummerCoolApplicationStatusTypes")
            .cboSummerCoolStatus.DisplayMember = "CodeDescription"
            .cboSummerCoolStatus.ValueMember = "CodeKey"
            .BindField(.cboSummerCoolStatus, "Value", ._oApplication, "SummerCoolStatus")

            .BindField(.cboLocalFundingProgram, "DataSource", ._oApplication, "PossibleLocalFundApplicationStatusTypes")
            .cboLocalFundingProgram.DisplayMember = "CodeDescription"
            .cboLocalFundingProgram.ValueMember = "CodeKey"
            .BindField(.cboLocalFundingProgram, "Value", ._oApplication, "LocalFundingProgram")

            .BindField(.chkAppliedForWap, "checked", ._oApplication, "AppliedForWAP")

            .BindField(.lblApplicationKeyNumber, "text", ._oApplication, "ApplicationKeyDisplay")

            .BindField(.chkMigrant, "checked", ._oApplication, "migrant")
            .BindField(.chkSeasonalFarmer, "checked", ._oApplication, "SeasonalFarmer")
            .BindField(.chkFarmer, "checked", ._oApplication, "Farmer")
            .BindField(.chkEAPFoodStamps, "checked", ._oApplication, "FoodStamps")

            .BindField(.lblRemoteIntakeNum, "text", ._oApplication, "RemoteLocation")

            .BindField(.txtTotinHousehold, "text", ._oApplication, "CountInHouseHold")

            .BindField(.txtTotDisabled, "text", ._oApplication, "CountDisabled")

            .BindField(.txtTotVeterans, "text", ._oApplication, "CountVeterans")

            .BindField(.txtTotEderly, "text", ._oApplication, "CountElderly")

            .BindField(.txtTotChild0to2, "text", ._oApplication, "Count0_2")

            .BindField(.txtTotChild3to5, "text", ._oApplication, "Count3_5")

            .BindField(.txtTotChild0to5, "text", ._oApplication, "Count0_5")

            .BindField(.txtTotChild0to18, "text", ._oApplication, "Count0_18")

            .BindField(.cboEAPStatus, "Enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.cboSummerFillStatus, "Enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.cboSummerCoolStatus, "Enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.cboLocalFundingProgram, "Enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.chkMigrant, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.chkSeasonalFarmer, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.chkFarmer, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.chkDoNotMail, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.chkEAPFoodStamps, "enabled", ._oApplication, "IsEAPEnabled")
            .BindField(.chkAppliedForWap, "enabled", ._oApplication, "IsEAPEnabled")

        End With


    End Sub
    ''' <summary>
    ''' Binds the claims grid and the current claim's fields, then the benefit totals, then applies
    ''' claim enabling and vendor rebinding.
    ''' </summary>
    Private Sub BindClaims()

        With Me

            ' The claims grid is filled before the combos and field bindings that depend on the
            ' Claims list are set up.
            .grdClaims.DataSource = ._oApplication.Claims
            .grdClaims.DataBind()

            BindCombos()

            .BindField(.cboConnectStatus, "DataSource", ._oApplication, "PossibleClaimStatus")
            .cboConnectStatus.DisplayMember = "CodeDescription"
            .cboConnectStatus.ValueMember = "CodeKey"
            ' Claim fields are bound to the Claims list, not the application, while the benefit,
            ' remaining and total-claims editors below read from the application record.
            .BindField(.cboConnectStatus, "Value", ._oApplication.Claims, "ClaimStatusCK")

            .BindField(.chkIsLandlord, "checked", ._oApplication.Claims, "IsLandlord")
            ' This binds one control to another. While the claim is marked as a landlord claim,
            ' the household-member dropdown cannot be edited.
            .BindField(.ddClaimHHMember, "ReadOnly", .chkIsLandlord, "Checked")

            .BindField(.uceClaimAmount, "value", ._oApplication.Claims, "ClaimAmount")

            .BindField(.udeClaimDate, "value", ._oApplication.Claims, "dteClaim")

            .BindField(.txtClaimAccountNumber, "text", ._oApplication.Claims, "AccountNmbr")

            .BindField(.txtPremiseCode, "text", ._oApplication.Claims, "PremiseCode")

            .BindField(.uneUnitCount, "value", ._oApplication.Claims, "UnitCount")

            .BindField(.txtTransmittalNumber, "text", ._oApplication.Claims, "TransmittalNmbr")

            .BindField(.uceTotalEAPBenefit, "value", ._oApplication, "BenefitEAP")

            .BindField(.uceRemaining, "value", ._oApplication, "BenefitRemaining")

            .BindField(.uceTotalClaims, "value", ._oApplication, "TotalClaimsIncludingTax")

            .BindField(.uceCurrentClaimTax, "value", ._oApplication.Claims, "TaxAmount")

            .BindField(.IsThirdPartyChk, "checked", ._oApplication.Claims, "IsThirdParty")
            .BindField(.IsPOAChk, "checked", ._oApplication.Claims, "IsPOA")
        End With

        ' Enabled state and vendor list are applied after every claim binding exists.
        BindClaimsEnabled()
        ReBindCboVendor()
    End Sub

#End Region

#End Region

End Class
