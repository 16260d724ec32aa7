#Region "Imports"

Imports System.Data.SqlClient
Imports DrateRex.DrateRexEnums
Imports DrateRex.BL.WelleFen.ClientOperations
Imports DrateRex.BL.WelleFen
Imports Microsoft.VisualBasic

Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Windows.Forms
Imports DrateRex.Classes
Imports DrateRex.BL.AlleRix

#End Region

Namespace App
    Partial Public Class Application
        Inherits WelleFen.Base


#Region "Properties"

#Region "General"




#Region "MatrixPoints"

        ''' <summary>
        ''' Matrix points default to 0 when the column holds DBNull. The setter stores the value
        ''' without calling MarkDirty.
        ''' </summary>
        <AppType(AppTypes.EAPApp)>
        <ChangesData(True)>
        Public Property MatrixPoints() As Integer
            Get
                ' Reading a DBNull field writes the default back into the row. In ADO.NET that
                ' assignment moves an unchanged row to Modified, so a getter can change row state
                ' without MarkDirty being called. Most getters below follow this pattern.
                If IsDBNull(_oMyRow("MatrixPoints")) Then _oMyRow("MatrixPoints") = 0
                Return _oMyRow("MatrixPoints")
            End Get
            Set(ByVal Value As Integer)
                _oMyRow("MatrixPoints") = Value

            End Set
        End Property


#End Region

#Region "BenefitEAP"


        <AppType(AppTypes.EAPApp)>
        <ChangesData(True)>
        Public Property BenefitCrisis() As Decimal
            Get
                ' The literal is a Double, but the value is stored in the row and returned as
                ' Decimal through the property's type.
                If IsDBNull(_oMyRow("BenefitCrisis")) Then _oMyRow("BenefitCrisis") = 0.0
                Return _oMyRow("BenefitCrisis")
            End Get
            Set(ByVal Value As Decimal)
                ' The value is written before any recalculation or validation, because the calls
                ' below read the stored benefit. Moving the write after them would validate the
                ' old amount.
                _oMyRow("BenefitCrisis") = Value
                MarkDirty()

                ' The matrix is recalculated before the claim checks so that they run against the
                ' updated matrix.
                Matrix.RecalcMatrix(True)

                ' The total-claim check runs before the crisis-specific check, and both run before
                ' the Validator checks.
                Claims.ValidateTotalClaimAmount()

                Claims.ValidateTotalCrisisClaimAmount()

                Validator.ValidateCrisisAmount()

                Validator.ValidateSubsidized()

            End Set
        End Property


        <AppType(AppTypes.EAPApp)>
        <ChangesData(True)>
        Public Property BenefitRegular() As Decimal
            Get
                If IsDBNull(_oMyRow("BenefitRegular")) Then _oMyRow("BenefitRegular") = 0.0
                Return _oMyRow("BenefitRegular")
            End Get
            Set(ByVal Value As Decimal)
                ' The value is stored first so that the claim validations below see the new
                ' regular benefit.
                _oMyRow("BenefitRegular") = Value


                ' This setter runs only claim validations. It does not recalculate the matrix or
                ' call MarkDirty.
                Claims.ValidateTotalClaimAmount()

                Claims.ValidateTotalRegularClaimAmount()

                Claims.ValidateTotalDollarsUsed()

                Claims.ValidateEmergencyFunds()

            End Set
        End Property
        <AppType(AppTypes.EAPApp)>
        <ChangesData(False)>
        Public ReadOnly Property BenefitEAP() As Decimal
            Get
                ' This is the sum of the two benefit getters. For example, a regular benefit of
                ' 150.00 and a crisis benefit of 200.00 give 350.00. On a row where both are
                ' DBNull, this read writes 0 into both columns.
                Return BenefitRegular + BenefitCrisis
            End Get
        End Property

#End Region

#Region "PreviousSummerFill"
        <ChangesData(True)>
        <AppType(AppTypes.EAPApp)>
        Public Property PreviousSummerFill() As Decimal
            Get
                If IsDBNull(_oMyRow("PreviousSummerFill")) Then _oMyRow("PreviousSummerFill") = 0.0
                Return _oMyRow("PreviousSummerFill")
            End Get
            Set(ByVal Value As Decimal)
                _oMyRow("PreviousSummerFill") = Value
                ' Every claim is revalidated against the new previous summer fill amount. No
                ' MarkDirty call is made here.
                Claims.ValidateAllClaimsForPrevSummerFill()
            End Set
        End Property

#End Region

#Region "ProgramYear"

        <AppType(AppTypes.EAPApp)>
        <ChangesData(True)>
        Public ReadOnly Property ProgramYear() As Integer
            Get

                ' The column is added to the shared DataTable the first time this is read, so
                ' every row of that table gains it at once. Only this row gets a value here. Later
                ' reads skip the block because the column already exists.
                If Not _oMyRow.Table.Columns.Contains("ProgramYear") Then
                    ' The column is added with no default value. Rows other than this one keep
                    ' DBNull in it until something assigns them.
                    _oMyRow.Table.Columns.Add("ProgramYear", GetType(System.Int32))

                    ' _bIsNew picks between the two starting values. It is read only when the
                    ' column is first created.
                    If _bIsNew Then

                        ' A new application starts at program year 0 rather than one derived from
                        ' its date.
                        _oMyRow("ProgramYear") = 0
                    Else

                        ' The program year is worked out once from ApplicationDate and kept in the
                        ' row. Later changes to ApplicationDate do not update it, because this
                        ' branch only runs while the column is absent.
                        _oMyRow("ProgramYear") = _ProgramYears.ProgramYearFromDate(ApplicationDate)
                    End If
                End If

                Return _oMyRow("ProgramYear")
            End Get
        End Property

#End Region

#Region "CanChangeProgramYear"

        Public ReadOnly Property CanChangeProgramYear As Boolean
            Get

                ' The program year can change only when shared editing is enabled and no claims
                ' exist. Either condition alone returns False.
                If Not IsSharedEnabled OrElse Not HasNoClaims Then
                    Return False
                End If

                Return True
            End Get
        End Property

#End Region

#Region "SpecialReview"

        <AppType(AppTypes.EAPApp)>
        <ChangesData(True)>
        Public Property SpecialReview() As Boolean
            Get
                If IsDBNull(_oMyRow("SpecialReview")) Then _oMyRow("SpecialReview") = False
                Return _oMyRow("SpecialReview")
            End Get
            Set(ByVal Value As Boolean)

                _oMyRow("SpecialReview") = Value

                ' The matrix is recalculated from the stored flag before the record is marked
                ' dirty.
                Matrix.RecalcMatrix(True)
                MarkDirty()


            End Set
        End Property

#End Region

#Region "NotifyLetterPrinted"
        <ChangesData(True)>
        <AppType(AppTypes.EAPApp)>
        Public Property NotifyLetterPrinted() As Boolean
            Get
                If IsDBNull(_oMyRow("NotifyLetterPrinted")) Then _oMyRow("NotifyLetterPrinted") = False


                Return _oMyRow("NotifyLetterPrinted")
            End Get
            Set(ByVal Value As Boolean)


                _oMyRow("NotifyLetterPrinted") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "AppliedForWAP"
        <ChangesData(True)>
        <AppType(AppTypes.EAPApp)>
        Public Property AppliedForWAP() As Boolean
            Get
                Dim f = False
                ' AppliedForWAP may be absent from the table. In that case the getter returns
                ' False without touching the row, and the setter changes nothing and does not call
                ' MarkDirty.
                If (oMyData.Columns.IndexOf("AppliedForWAP") <> -1) Then
                    If IsDBNull(_oMyRow("AppliedForWAP")) Then _oMyRow("AppliedForWAP") = False


                    f = _oMyRow("AppliedForWAP")
                End If
                Return f
            End Get
            Set(ByVal Value As Boolean)

                If (oMyData.Columns.IndexOf("AppliedForWAP") <> -1) Then
                    _oMyRow("AppliedForWAP") = Value
                    ' Setting AppliedForWAP also writes DwellingPreviouselyWeatherized. The
                    ' DwellingPreviouselyWeatherized setter writes AppliedForWAP back, so the two
                    ' columns always receive the same value through these setters.
                    _oMyRow("DwellingPreviouselyWeatherized") = Value
                    MarkDirty()
                End If
            End Set
        End Property
#End Region

#Region "UseUnearnedIncome"
        <ChangesData(True)>
        <AppType(AppTypes.EAPApp)>
        Public Property UseUnearnedIncome() As Boolean
            Get
                ' This getter reads the UseEarnedIncome column. Unlike most getters, it returns
                ' False for DBNull without writing it back, so reading it leaves the row
                ' unchanged.
                If IsDBNull(_oMyRow("UseEarnedIncome")) Then Return False

                Return _oMyRow("UseEarnedIncome")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("UseEarnedIncome") = Value
                MarkDirty()

                ' The stored value feeds the matrix, so the matrix is recalculated after each
                ' change.
                Matrix.RecalcMatrix(True)
            End Set
        End Property
#End Region

#Region "HasNoClaims"
        <AppType(AppTypes.EAPApp)>
        <ChangesData(False)>
        Public ReadOnly Property HasNoClaims() As Boolean
            Get
                ' Count is compared with <= 0, so an empty claims collection counts as having no
                ' claims.
                Return _oClaims.Count <= 0
            End Get
        End Property
#End Region

#Region "NotHasNoClaims"
        <AppType(AppTypes.EAPApp)>
        <ChangesData(False)>
        Public ReadOnly Property NotHasNoClaims() As Boolean
            Get
                ' This is the negation of HasNoClaims and is true as soon as one claim exists.
                Return Not Me.HasNoClaims
            End Get
        End Property
#End Region

#Region "PrevAppIncomeCodes"
        <ChangesData(True)>
        <AppType(AppTypes.EAPApp)>
        Public ReadOnly Property PrevAppIncomeCodes() As String
            Get
                ' DBNull.ToString returns an empty string, so a missing value reads as "" instead
                ' of throwing. This property is read-only and never writes to the row.
                Return _oMyRow("PrevAppIncomeCodes").ToString
            End Get
        End Property
#End Region

#Region "ExceptionCode"
        <ChangesData(True)>
        <AppType(AppTypes.EAPApp)>
        Public ReadOnly Property ExceptionCode() As String
            Get
                ' As with PrevAppIncomeCodes, a DBNull value reads as an empty string.
                Return _oMyRow("ExceptionCode").ToString
            End Get
        End Property
#End Region

#Region "Central App"

#Region "ReceiveMedSelectInfoCK"
        ''' <summary>
        ''' The Central App fields share one pattern. DBNull reads as 0 or False and is written
        ''' back, and setters store the value and call MarkDirty without any recalculation or
        ''' validation.
        ''' </summary>
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property ReceiveMedSelectInfoCK() As Integer
            Get
                If IsDBNull(_oMyRow("ReceiveMedSelectInfoCK")) Then _oMyRow("ReceiveMedSelectInfoCK") = 0
                Return _oMyRow("ReceiveMedSelectInfoCK")
            End Get
            Set(ByVal Value As Integer)
                _oMyRow("ReceiveMedSelectInfoCK") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "CentralAppOwnershipType"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property CentralAppOwnershipType() As Integer
            Get
                ' The property and column names differ here, as they do in several fields below.
                ' Renaming a property does not change the column it uses.
                If IsDBNull(_oMyRow("CentralOwnershipCK")) Then _oMyRow("CentralOwnershipCK") = 0
                Return _oMyRow("CentralOwnershipCK")
            End Get
            Set(ByVal Value As Integer)
                _oMyRow("CentralOwnershipCK") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "CentralAppDwellingType"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property CentralAppDwellingType() As Integer
            Get
                If IsDBNull(_oMyRow("CentralDwellingCK")) Then _oMyRow("CentralDwellingCK") = 0
                Return _oMyRow("CentralDwellingCK")
            End Get
            Set(ByVal Value As Integer)
                _oMyRow("CentralDwellingCK") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "UtilityCompanyKey"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property UtilityCompanyKey() As Integer
            Get
                If IsDBNull(_oMyRow("UtilityCompanyKey")) Then _oMyRow("UtilityCompanyKey") = 0
                Return _oMyRow("UtilityCompanyKey")
            End Get
            Set(ByVal Value As Integer)
                _oMyRow("UtilityCompanyKey") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "AttendedEnergyConservationWorkShop"

        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property AttendedEnergyConservationWorkShop() As Boolean
            Get


                If IsDBNull(_oMyRow("AttendedEnergyConservationWorkShop")) Then _oMyRow("AttendedEnergyConservationWorkShop") = False


                Return _oMyRow("AttendedEnergyConservationWorkShop")
            End Get

            Set(ByVal Value As Boolean)
                _oMyRow("AttendedEnergyConservationWorkShop") = Value
                MarkDirty()

            End Set
        End Property
#End Region

#Region "ReceivedMedicaidSelectInformation"


        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property ReceivedMedicaidSelectInformation() As Boolean
            Get
                If IsDBNull(_oMyRow("ReceivedMedicaidSelectInfo")) Then _oMyRow("ReceivedMedicaidSelectInfo") = False
                Return _oMyRow("ReceivedMedicaidSelectInfo")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("ReceivedMedicaidSelectInfo") = Value

                MarkDirty()
            End Set
        End Property
#End Region

#Region "ReturnedMedicaidSelectInformation"
        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property ReturnedMedicaidSelectInformation() As Boolean
            Get

                If IsDBNull(_oMyRow("ReturnedMedicaidSelectInfo")) Then _oMyRow("ReturnedMedicaidSelectInfo") = False
                Return _oMyRow("ReturnedMedicaidSelectInfo")

            End Get
            Set(ByVal Value As Boolean)

                _oMyRow("ReturnedMedicaidSelectInfo") = Value

                MarkDirty()

            End Set
        End Property
#End Region

#Region "UtilitiesCurrentlyOn"
        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property UtilitiesCurrentlyOn() As Boolean
            Get

                If IsDBNull(_oMyRow("UtilitiesOn")) Then _oMyRow("UtilitiesOn") = False
                Return _oMyRow("UtilitiesOn")

            End Get
            Set(ByVal Value As Boolean)

                _oMyRow("UtilitiesOn") = Value
                MarkDirty()

            End Set
        End Property
#End Region

#Region "DwellingPreviouselyWeatherized"
        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property DwellingPreviouselyWeatherized() As Boolean
            Get
                If IsDBNull(_oMyRow("DwellingPreviouselyWeatherized")) Then _oMyRow("DwellingPreviouselyWeatherized") = False
                Return _oMyRow("DwellingPreviouselyWeatherized")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("DwellingPreviouselyWeatherized") = Value
                ' This mirrors the AppliedForWAP setter so that both flags hold the same value.
                ' The write is not guarded by the column check that AppliedForWAP uses.
                _oMyRow("AppliedForWAP") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "DwellingIsSafeAndSecure"
        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property DwellingIsSafeAndSecure() As Boolean
            Get
                If IsDBNull(_oMyRow("DwellingSafeAndSecure")) Then _oMyRow("DwellingSafeAndSecure") = False
                Return _oMyRow("DwellingSafeAndSecure")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("DwellingSafeAndSecure") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "AttendedEnergyClass"
        <AppType(AppTypes.CentralApp)>
        <ChangesData(False)>
        Public ReadOnly Property AttendedEnergyClass() As Boolean
            Get
                ' True when any energy class text is stored. This property has no column of its
                ' own.
                Return EnergyClassAttended.Length <> 0
            End Get
        End Property
#End Region

#Region "EnergyClassAttended"

        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property EnergyClassAttended() As String
            Get
                ' Concatenating with an empty string makes the getter return String rather than
                ' the raw column object.
                Return _oMyRow("EnergyClassAttended") + ""
            End Get
            Set(ByVal Value As String)
                _oMyRow("EnergyClassAttended") = Value
                MarkDirty()
            End Set
        End Property

#End Region

#Region "ReceivedUtilityAssistance"
        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property ReceivedUtilityAssistance() As Boolean
            Get
                If IsDBNull(_oMyRow("ReceivedUtilityAssistance")) Then _oMyRow("ReceivedUtilityAssistance") = False
                Return _oMyRow("ReceivedUtilityAssistance")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("ReceivedUtilityAssistance") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "PaymentForDwellingPaidConsistantly"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property PaymentForDwellingPaidConsistantly() As Boolean
            Get
                If IsDBNull(_oMyRow("DwellingPaymentPaidConsistantly")) Then _oMyRow("DwellingPaymentPaidConsistantly") = False
                Return _oMyRow("DwellingPaymentPaidConsistantly")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("DwellingPaymentPaidConsistantly") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "DwellingMonthlyCost"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property DwellingMonthlyCost() As Double
            Get
                ' This field is kept as Double, while the benefit amounts above use Decimal.
                If IsDBNull(_oMyRow("DwellingMonthlyCost")) Then _oMyRow("DwellingMonthlyCost") = 0.0
                Return _oMyRow("DwellingMonthlyCost")
            End Get
            Set(ByVal Value As Double)
                _oMyRow("DwellingMonthlyCost") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "EmploymentType"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property EmploymentType() As Integer
            Get
                If IsDBNull(_oMyRow("EmploymentTypeCK")) Then _oMyRow("EmploymentTypeCK") = 0
                Return _oMyRow("EmploymentTypeCK")
            End Get
            Set(ByVal Value As Integer)
                _oMyRow("EmploymentTypeCK") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "CurrentJobYears"

        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property CurrentJobYears() As Integer
            Get
                If IsDBNull(_oMyRow("CurrentJobYears")) Then _oMyRow("CurrentJobYears") = 0
                Return _oMyRow("CurrentJobYears")
            End Get
            Set(ByVal Value As Integer)
                _oMyRow("CurrentJobYears") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "HaveBenefits"

        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property HaveBenefits() As Boolean
            Get
                If IsDBNull(_oMyRow("HaveBenefits")) Then _oMyRow("HaveBenefits") = False
                Return _oMyRow("HaveBenefits")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("HaveBenefits") = Value
                MarkDirty()
            End Set
        End Property
#End Region



#Region "IncomeMeetsBasicExpenses"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property IncomeMeetsBasicExpenses() As Boolean
            Get
                If IsDBNull(_oMyRow("IncomeMeetsBasicExpenses")) Then _oMyRow.Item("IncomeMeetsBasicExpenses") = False
                Return _oMyRow("IncomeMeetsBasicExpenses")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("IncomeMeetsBasicExpenses") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "HasSoughtAssistance"
        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property HasSoughtAssistance() As Boolean
            Get
                If IsDBNull(_oMyRow("EverSeekAssistance")) Then _oMyRow("EverSeekAssistance") = False
                Return _oMyRow("EverSeekAssistance")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("EverSeekAssistance") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "SoughtAssistanceFromCK"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property SoughtAssistanceFromCK() As Integer
            Get
                If IsDBNull(_oMyRow("SeekAssistanceFromCK")) Then _oMyRow("SeekAssistanceFromCK") = 0
                Return _oMyRow("SeekAssistanceFromCK")
            End Get
            Set(ByVal Value As Integer)
                _oMyRow("SeekAssistanceFromCK") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "LackOfTransportation"
        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property LackOfTransportation() As Boolean
            Get
                If IsDBNull(_oMyRow("LackOftransportation")) Then _oMyRow("LackOftransportation") = False
                Return _oMyRow("LackOftransportation")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("LackOftransportation") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "HaveSpecialSkills"
        <AppType(AppTypes.CentralApp)>
        <ChangesData(False)>
        Public ReadOnly Property HaveSpecialSkills() As Boolean
            Get
                ' True when any special skills text is stored. This property has no column of its
                ' own.
                Return SpecialSkills.Length() <> 0
            End Get
        End Property
#End Region

#Region "SpecialSkills"

        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property SpecialSkills() As String
            Get
                Return _oMyRow("SpecialSkills") + ""
            End Get
            Set(ByVal Value As String)
                _oMyRow("SpecialSkills") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "HighSchoolDiplomaType"

        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property HighSchoolDiplomaType() As Integer
            Get
                If IsDBNull(_oMyRow("HighSchoolDiplomaCK")) Then _oMyRow("HighSchoolDiplomaCK") = 0
                Return _oMyRow("HighSchoolDiplomaCK")
            End Get
            Set(ByVal Value As Integer)
                _oMyRow("HighSchoolDiplomaCK") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "AttendedProfessionalTraining"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property AttendedProfessionalTraining() As Boolean
            Get
                If IsDBNull(_oMyRow("AttendedProfessionalTraining")) Then _oMyRow("AttendedProfessionalTraining") = False
                Return _oMyRow("AttendedProfessionalTraining")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("AttendedProfessionalTraining") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "ChildAttendsSchool"
        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property ChildAttendsSchool() As Boolean
            Get
                If IsDBNull(_oMyRow("ChildAttendsSchool")) Then _oMyRow("ChildAttendsSchool") = False
                Return _oMyRow("ChildAttendsSchool")
            End Get
            Set(ByVal Value As Boolean)

                _oMyRow("ChildAttendsSchool") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "ChildAttendsDayCare"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property ChildAttendsDayCare() As Boolean
            Get
                If IsDBNull(_oMyRow("ChildAttendsDayCare")) Then _oMyRow("ChildAttendsDayCare") = False
                Return _oMyRow("ChildAttendsDayCare")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("ChildAttendsDayCare") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "ChildAttendsHeadStart"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property ChildAttendsHeadStart() As Boolean
            Get
                If IsDBNull(_oMyRow("ChildAttendsHeadStart")) Then _oMyRow("ChildAttendsHeadStart") = False
                Return _oMyRow("ChildAttendsHeadStart")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("ChildAttendsHeadStart") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "SchoolName"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property SchoolName() As String
            Get
                Return _oMyRow("SchoolName") + ""
            End Get
            Set(ByVal Value As String)
                _oMyRow("SchoolName") = Value
                MarkDirty()
            End Set
        End Property
#End Region


#Region "ReceivesAssistanceForDayCareBooksOrSchoolLunch"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property ReceivesAssistanceForDayCareBooksOrSchoolLunch() As Boolean
            Get
                If IsDBNull(_oMyRow("ReceiveDayCareBooksSchoolLunchAssistance")) Then _oMyRow("ReceiveDayCareBooksSchoolLunchAssistance") = False

                Return _oMyRow("ReceiveDayCareBooksSchoolLunchAssistance")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("ReceiveDayCareBooksSchoolLunchAssistance") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "ChildrenSchoolPerformance"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property ChildrenSchoolPerformance() As String
            Get
                Return _oMyRow("ChildrenSchoolPerformance") + ""
            End Get
            Set(ByVal Value As String)
                _oMyRow("ChildrenSchoolPerformance") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "ChildrenAttendSchoolRegularly"
        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property ChildrenAttendSchoolRegularly() As Boolean
            Get
                If IsDBNull(_oMyRow("ChildrenAttendSchoolRegularly")) Then _oMyRow("ChildrenAttendSchoolRegularly") = False


                Return _oMyRow("ChildrenAttendSchoolRegularly")
            End Get

            Set(ByVal Value As Boolean)
                _oMyRow("ChildrenAttendSchoolRegularly") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "HaveChildDevelopmentConcerns"
        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property HaveChildDevelopmentConcerns() As Boolean
            Get
                If IsDBNull(_oMyRow("ChildDevelopmentConcerns")) Then _oMyRow("ChildDevelopmentConcerns") = ""


                ' The result is true whenever any text is stored in the column. DBNull was turned
                ' into an empty string above, so Length is always safe here.
                Return _oMyRow("ChildDevelopmentConcerns").length > 0
            End Get

            Set(ByVal Value As Boolean)
                ' The Boolean goes into the same column that ChildDevelopmentConcerns holds as
                ' text. Setting this replaces any concern description already stored there.
                _oMyRow("ChildDevelopmentConcerns") = Value
                MarkDirty()
            End Set
        End Property
#End Region


#Region "ChildDevelopmentConcerns"
        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property ChildDevelopmentConcerns() As String
            Get
                ' DBNull is replaced by an empty string and written back, so the getter always
                ' returns a String.
                If IsDBNull(_oMyRow("ChildDevelopmentConcerns")) Then _oMyRow("ChildDevelopmentConcerns") = ""


                Return _oMyRow("ChildDevelopmentConcerns")
            End Get

            Set(ByVal Value As String)
                _oMyRow("ChildDevelopmentConcerns") = Value
                MarkDirty()
            End Set
        End Property
#End Region


#Region "HavePositiveInteractionWithChildren"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property HavePositiveInteractionWithChildren() As Boolean
            Get
                If IsDBNull(_oMyRow("HavePositiveInteractionWithChildren")) Then _oMyRow("HavePositiveInteractionWithChildren") = False
                Return _oMyRow("HavePositiveInteractionWithChildren")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("HavePositiveInteractionWithChildren") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "ChildrenPrimaryLanguage"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property ChildrenPrimaryLanguage() As Integer
            Get
                If IsDBNull(_oMyRow("ChildrenPrimaryLanguageCK")) Then _oMyRow("ChildrenPrimaryLanguageCK") = 0
                Return _oMyRow("ChildrenPrimaryLanguageCK")
            End Get
            Set(ByVal Value As Integer)
                _oMyRow("ChildrenPrimaryLanguageCK") = Value
                MarkDirty()
            End Set
        End Property
#End Region


#Region "ChildrenImmunizationsCurrent"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property ChildrenImmunizationsCurrent() As Boolean
            Get
                If IsDBNull(_oMyRow("ChildrenImmunizationsCurrent")) Then _oMyRow.Item("ChildrenImmunizationsCurrent") = False

                Return _oMyRow("ChildrenImmunizationsCurrent")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("ChildrenImmunizationsCurrent") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "ChildrenHavePrimaryCareDoctor"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property ChildrenHavePrimaryCareDoctor() As Boolean
            Get
                If IsDBNull(_oMyRow("ChildrenHavePrimaryCareDoctor")) Then _oMyRow.Item("ChildrenHavePrimaryCareDoctor") = False

                Return _oMyRow("ChildrenHavePrimaryCareDoctor")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("ChildrenHavePrimaryCareDoctor") = Value
                MarkDirty()
            End Set
        End Property
#End Region

#Region "UseFreeClinics"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property UseFreeClinics() As Boolean
            Get
                If IsDBNull(_oMyRow("UseFreeClinics")) Then _oMyRow("UseFreeClinics") = False
                Return _oMyRow("UseFreeClinics")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("UseFreeClinics") = Value
                MarkDirty()
            End Set
        End Property
#End Region


#Region "HOHHasPrimaryCareDoctor"
        <AppType(AppTypes.CentralApp)>
        <ChangesData(True)>
        Public Property HOHHasPrimaryCareDoctor() As Boolean
            Get
                If IsDBNull(_oMyRow("HOHHasPrimaryCareDoctor")) Then _oMyRow("HOHHasPrimaryCareDoctor") = False
                Return _oMyRow("HOHHasPrimaryCareDoctor")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("HOHHasPrimaryCareDoctor") = Value
                MarkDirty()

            End Set
        End Property
#End Region

#Region "ImmediateMedicalAttentionMet"
        <ChangesData(True)>
        <AppType(AppTypes.CentralApp)>
        Public Property ImmediateMedicalAttentionMet() As Boolean
            Get
                If IsDBNull(_oMyRow("ImmediateMedicalAttentionMet")) Then _oMyRow("ImmediateMedicalAttentionMet") = False
                Return _oMyRow("ImmediateMedicalAttentionMet")
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("ImmediateMedicalAttentionMet") = Value
                MarkDirty()
            End Set
        End Property
#End Region
#End Region
#End Region

#End Region

    End Class

End Namespace
