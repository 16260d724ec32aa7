-- RIAA database for the SQL Server stand-in (stubs/SqlServer): SQLite tables with the columns the
-- server classes and the client read. Declared types carry the SQL Server type to the client
-- (BIT, INT, MONEY, DATETIME, UNIQUEIDENTIFIER, VARCHAR ...).

CREATE TABLE ErrorCode (ErrorNmbr INT PRIMARY KEY, ErrorDesc VARCHAR(255));

CREATE TABLE RIAALicense (License VARCHAR(50), CountyLabel VARCHAR(50), ActiveUsersAllowed INT);

-- The program settings every user row carries (EAP program code, status category ...).
CREATE TABLE EAPProgramSettings (ProgramCK INT, StatusCategoryKey INT, SummerFillCK INT, SummerCoolCK INT,
    CentralAppCK INT, ElectricAdder MONEY, MatrixAdder MONEY, MatrixAmountPer MONEY);

CREATE TABLE Codes (CodeKey INTEGER PRIMARY KEY, CategoryKey INT NOT NULL, CodeName VARCHAR(50),
    CodeDescription VARCHAR(255), InternalID INT, ListOrder INT, IsActive BIT DEFAULT 1);

CREATE TABLE Counties (CountyKey INTEGER PRIMARY KEY, CountyID VARCHAR(10), CountyName VARCHAR(50), CountyState VARCHAR(2));

CREATE TABLE Agency (AgencyKey INTEGER PRIMARY KEY, AAANmbr VARCHAR(10), AgencyName VARCHAR(100), FedID VARCHAR(20),
    IsState BIT DEFAULT 0, HouseNmbr VARCHAR(20), Address1 VARCHAR(100), Address2 VARCHAR(100), City VARCHAR(50),
    State VARCHAR(2), ZipCode VARCHAR(5), Zip4 VARCHAR(4), CountyKey INT, PhoneArea VARCHAR(3), PhoneNmbr VARCHAR(8),
    PhoneExt VARCHAR(6), MainLocationKey INT, dteFiscalStart DATETIME, ShowDetailedTransmittals BIT DEFAULT 0,
    PrintSSNOnTransmittals BIT DEFAULT 0, EAPContact VARCHAR(100), LastApplicationKey INT DEFAULT 0,
    LastBatchNmbr INT DEFAULT 0, GroupTransmittals BIT DEFAULT 0, ADMS_OrganizationKey INT,
    EnableNotifications BIT DEFAULT 0, EnforceBudget BIT DEFAULT 0, AppealToPerson VARCHAR(100),
    CurrentProgramYear INT, MatrixPoints INT DEFAULT 0);

CREATE TABLE AgencyLocations (AgencyLocationKey INTEGER PRIMARY KEY, AgencyKey INT NOT NULL REFERENCES Agency,
    LocationDesc VARCHAR(100), IsActive BIT DEFAULT 1, MainLocationKey BIT DEFAULT 0);

CREATE TABLE AgencyCounties (AgencyKey INT NOT NULL REFERENCES Agency, CountyKey INT NOT NULL REFERENCES Counties,
    PRIMARY KEY (AgencyKey, CountyKey));

CREATE TABLE Users (UserKey INTEGER PRIMARY KEY, AgencyKey INT NOT NULL REFERENCES Agency, FirstName VARCHAR(50),
    LastName VARCHAR(50), Login VARCHAR(50) NOT NULL, PWD VARCHAR(40), Initials VARCHAR(5), Active BIT DEFAULT 1,
    Email VARCHAR(100), Roles VARCHAR(255), UserRoleKeys VARCHAR(255), UserPrograms VARCHAR(255),
    ProgramsUserHasRolesFor VARCHAR(255), DefaultLocationKey INT, OnlySingleLocation BIT DEFAULT 0,
    IsEAPUser BIT DEFAULT 1, EAPMessagesViewedDate DATETIME, ADMS_UserToken UNIQUEIDENTIFIER,
    ADMS_WebServiceURL VARCHAR(255), ADMS_WebServiceAuthToken UNIQUEIDENTIFIER,
    CymeNia_RIAAWServices_SupportData_URL VARCHAR(255));

CREATE TABLE SecurityRoles (SecurityRoleKey INTEGER PRIMARY KEY, RoleCode VARCHAR(10), DisplayName VARCHAR(100));

CREATE TABLE EAPVendor (EAPVendorKey INTEGER PRIMARY KEY, AgencyKey INT DEFAULT 0, VendorCode VARCHAR(20),
    VendorName VARCHAR(100), Address1 VARCHAR(100), Address2 VARCHAR(100), City VARCHAR(50), State VARCHAR(2),
    ZipCode VARCHAR(5), Zip4 VARCHAR(4), County INT, CountyState VARCHAR(2), CountyName VARCHAR(50),
    ContactName VARCHAR(100), EmailAddress VARCHAR(100), VendorTypeCK INT, VendorTypeName VARCHAR(50),
    VendorTypeDesc VARCHAR(100), BusinessArea VARCHAR(3), BusinessNmbr VARCHAR(8), BusinessExt VARCHAR(6),
    TollFreeArea VARCHAR(3), TollFreeNmbr VARCHAR(8), TollFreeExt VARCHAR(6), FaxArea VARCHAR(3), FaxNmbr VARCHAR(8),
    FaxExt VARCHAR(6), FileHeaderCompanyCode VARCHAR(20), BatchHeaderSourceCode VARCHAR(20),
    BatchHeaderAgencyCode VARCHAR(20), BatchFooterSourceCode VARCHAR(20), BatchFooterAgencyCode VARCHAR(20),
    PaymentDetailSourceCode VARCHAR(20), PaymentDetailAgencyCode VARCHAR(20), IsElectric BIT DEFAULT 0,
    IsHeatingFuel BIT DEFAULT 0, IsBulkFuel BIT DEFAULT 0, IsActive BIT DEFAULT 1,
    DoesElectronicTransmittals BIT DEFAULT 0, GroupTransmittals BIT DEFAULT 0, EAPVendorMasterKey INT);

CREATE TABLE VendorSponsoredPrograms (VendorSponsoredProgramKey INTEGER PRIMARY KEY, EAPVendorKey INT REFERENCES EAPVendor,
    ProgramName VARCHAR(100), ProgramYear INT, MaxParticipation INT, IsActive BIT DEFAULT 1);
CREATE TABLE AgencyVendorSponsoredPrograms (AgencyKey INT REFERENCES Agency, VendorSponsoredProgramKey INT
    REFERENCES VendorSponsoredPrograms, Sequence INT, PRIMARY KEY (AgencyKey, VendorSponsoredProgramKey));

CREATE TABLE AgencyActions (ActionKey INTEGER PRIMARY KEY, AgencyKey INT DEFAULT 0, ActionDescription VARCHAR(100),
    IsActive BIT DEFAULT 1);

CREATE TABLE EAPFundPrograms (EAPFPKey INTEGER PRIMARY KEY, FundName VARCHAR(100), InternalID INT, AgencyKey INT DEFAULT 0,
    CalcMethod VARCHAR(10), IsActive BIT DEFAULT 1, ADMSProgramKey INT);
CREATE TABLE EAPAgencyFundPrograms (EAPAFPKey INTEGER PRIMARY KEY, AgencyKey INT REFERENCES Agency,
    EAPFPKey INT REFERENCES EAPFundPrograms, dteStart DATETIME, dteEnd DATETIME, IsActive BIT DEFAULT 1);
CREATE TABLE EAPAFPFiscal (EAPAFPFiscalKey INTEGER PRIMARY KEY, EAPAFPKey INT REFERENCES EAPAgencyFundPrograms,
    EAPFPKey INT, ProgramYear INT, EAPVendorKey INT DEFAULT 0, dteStart DATETIME, dteEnd DATETIME,
    TANFBudget MONEY DEFAULT 0, NonTANFBudget MONEY DEFAULT 0, MaxBenefitAmount MONEY DEFAULT 0,
    IsElectric BIT DEFAULT 0, IsHeating BIT DEFAULT 0, IsActive BIT DEFAULT 1);
CREATE TABLE EAPAFPFiscalCountyBudget (EAPAFPFCBKey INTEGER PRIMARY KEY, EAPAFPFiscalKey INT REFERENCES EAPAFPFiscal,
    CountyKey INT REFERENCES Counties, TANFBudget MONEY DEFAULT 0, NonTANFBudget MONEY DEFAULT 0, IsActive BIT DEFAULT 1);
CREATE TABLE FundClaimTypes (EFPCTKey INTEGER PRIMARY KEY, EAPFPKey INT REFERENCES EAPFundPrograms, ClaimTypeCK INT,
    IsActive BIT DEFAULT 1);
CREATE TABLE AgencyClaimTypes (AgencyClaimTypeKey INTEGER PRIMARY KEY, AgencyKey INT REFERENCES Agency,
    EFPCTKey INT REFERENCES FundClaimTypes, IsActive BIT DEFAULT 1);
CREATE TABLE MasterFundingPrograms (MasterFundingProgramKey INTEGER PRIMARY KEY, ProgramName VARCHAR(100),
    ProgramYear INT, ADMS_DevelopmentProgramKey INT);
CREATE TABLE CalculationMethods (CalcMethod VARCHAR(10) PRIMARY KEY, CalcDescription VARCHAR(100));

CREATE TABLE EAPMatrix (EAPMatrixKey INTEGER PRIMARY KEY, EAPProgramYear INT, MatrixInternalId INT, MatrixCategoryDesc VARCHAR(100),
    Factors VARCHAR(100), Sequence INT, PointValue INT, PointAward INT, AmountPer MONEY, BenefitAmount MONEY);
CREATE TABLE FamilyDevelopmentSupportMatrix (FDMatrixThresholdKey INTEGER PRIMARY KEY, FDMatrixLifeAreaKey INT,
    Description VARCHAR(255), Points INT, MatrixLifeAreaDescription VARCHAR(50), CriteriaDescription VARCHAR(255));
CREATE TABLE EAPFuelMatrix (EAPFuelMatrixKey INTEGER PRIMARY KEY, EAPProgramYear INT, HeatFuelCK INT, FuelDesc VARCHAR(50),
    MinimumMembers INT, MaximumMembers INT, MinimumIncome MONEY, MaximumIncome MONEY, BenefitAmount MONEY);

CREATE TABLE EAPPoverty (PovertyKey INTEGER PRIMARY KEY, Amount MONEY, PerPerson MONEY, dteEffective DATETIME,
    dteEffectiveEndDate DATETIME, EffectiveDateString VARCHAR(10));

CREATE TABLE RestrictedSSN (RestrictedSSNKey INTEGER PRIMARY KEY, AgencyKey INT, SSN INT NOT NULL UNIQUE);
CREATE TABLE IneligibleClients (IneligiblePersonKey INTEGER PRIMARY KEY, AgencyKey INT, UserKey INT, SSN VARCHAR(9),
    FirstName VARCHAR(50), LastName VARCHAR(50), DOB DATETIME, Reason VARCHAR(255), Ineligible BIT DEFAULT 1);

CREATE TABLE ZipCodes (ZipCode VARCHAR(5) PRIMARY KEY, City VARCHAR(50), State VARCHAR(2), CountyKey INT REFERENCES Counties);
CREATE TABLE TaxRates (TaxRateKey INTEGER PRIMARY KEY, TaxRate FLOAT, dteEffective DATETIME, dteEffectiveEndDate DATETIME);
CREATE TABLE ProgramYears (ProgramYear INT PRIMARY KEY, StartDate DATETIME, EndDate DATETIME);
CREATE TABLE Messages (MessageKey INTEGER PRIMARY KEY, AgencyKey INT DEFAULT 0, dteMessage DATETIME, Subject VARCHAR(100),
    Message TEXT);

-- One assistance application and its parts (GetBlankApplicationDataSet gives their columns).
CREATE TABLE Application (ApplicationKey INTEGER PRIMARY KEY, AgencyKey INT, LocationKey INT, UserKey INT,
    dteApplication DATETIME, ProgramYear INT, VersionGUID UNIQUEIDENTIFIER, EAPApplicationStatus INT,
    CentralAppStatus INT, SummerFillStatus INT, SummerCoolStatus INT, LocalFundStatus INT, HouseNmbr VARCHAR(20),
    Address1 VARCHAR(100), Address2 VARCHAR(100), City VARCHAR(50), State VARCHAR(2), ZipCode VARCHAR(5),
    Zip4 VARCHAR(4), CountyKey INT, Township VARCHAR(50), CongressionalDistrict VARCHAR(10), PhoneArea VARCHAR(3),
    PhoneNmbr VARCHAR(8), PhoneExt VARCHAR(6), PhoneDesc VARCHAR(50), DwellingCK INT, OwnershipCK INT, HeatFuelCK INT,
    SecondaryHeatCK INT, CoolingSourceKey INT, ElectricIncluded BIT, HeatIncluded BIT, Subsidized BIT,
    HeatSourceisOperable BIT, BenefitRegular MONEY, BenefitCrisis MONEY, MatrixPoints INT, MatrixAdder MONEY,
    RegionalDifferenceAdder MONEY, ElectricEAPVendorKey INT, HeatEAPVendorKey INT, ElectricAccountNumber VARCHAR(50),
    HeatAccountNumber VARCHAR(50), VendorSponsoredProgramKey INT, HasEAPApp BIT, HasCentralApp BIT, AppliedAt INT,
    NoMail BIT, OptInEmail BIT, OptInSMS BIT, NotificationEmailAddress VARCHAR(100), SMSAreaCode VARCHAR(3),
    SMSNmbr VARCHAR(8), SMSCarrierKey INT, FamilyTypeCK INT, YearBuilt INT, SignedBy VARCHAR(100), dteSigned DATETIME,
    NotifyLetterPrinted BIT, WaterBenefitAmount MONEY, dteWaterService DATETIME, PrevAppKey INT, Interviewer VARCHAR(100));
CREATE TABLE ApplicationMembers (AppMemberKey INTEGER PRIMARY KEY, ApplicationKey INT REFERENCES Application,
    PersonKey INT, FirstName VARCHAR(50), MiddleInitial VARCHAR(1), LastName VARCHAR(50), Suffix VARCHAR(5),
    SSN VARCHAR(9), DOB DATETIME, Gender VARCHAR(1), IsHOH BIT, SignRelatCK INT, Race2CK INT, EthnicityCK INT,
    Disabled BIT, Veteran BIT, HighSchoolDiplomaCK INT, EmploymentTypeCK INT, InsuranceTypeCK INT,
    HealthInsurance BIT, Farmer BIT, Migrant BIT, SeasonalFarmer BIT, UseEarnedIncome BIT, Income MONEY);
CREATE TABLE ApplicationMemberIncomeTypes (AppMembersIncomeTypeKey INTEGER PRIMARY KEY, ApplicationKey INT,
    AppMemberKey INT REFERENCES ApplicationMembers, IncomeCK INT, IncomeLineTotal MONEY);
CREATE TABLE ApplicationMemberIncomeDetails (ApplicationMemberIncomeDetailKey INTEGER PRIMARY KEY, ApplicationKey INT,
    AppMemberKey INT REFERENCES ApplicationMembers, AppMembersIncomeTypeKey INT, IncomePeriodKey INT,
    Amount MONEY, dteIncome DATETIME);
CREATE TABLE MembertoAgencyRelationships (AppMemberKey INT, ApplicationKey INT, AgencyKey INT, SignRelatCK INT);
CREATE TABLE ApplicationNotes (ApplicationNoteKey INTEGER PRIMARY KEY, ApplicationKey INT REFERENCES Application,
    UserKey INT, dteNote DATETIME, Topic VARCHAR(100), Note TEXT);
CREATE TABLE ApplicationActions (ApplicationActionKey INTEGER PRIMARY KEY, ApplicationKey INT REFERENCES Application,
    ActionKey INT, UserKey INT, dteAction DATETIME, Notes TEXT);
CREATE TABLE ApplicationClaims (ClaimKey INTEGER PRIMARY KEY, ApplicationKey INT REFERENCES Application, LocationKey INT,
    EAPVendorKey INT, EAPFPKey INT, ClaimTypeCK INT, ClaimStatusCK INT, UserKey INT, BillToName VARCHAR(100),
    BillToAppMemberKey INT, BillToFirstName VARCHAR(50), BillToLastName VARCHAR(50), IsLandLord BIT, IsPOA BIT,
    IsThirdParty BIT, AccountNmbr VARCHAR(50), PremiseCode VARCHAR(50), dteClaim DATETIME, ClaimAmount MONEY,
    TaxAmount MONEY, HasTaxAmount BIT, UnitCount INT, TransmittalKey INT, dtePaid DATETIME,
    EVClaimDenialKey INT, HVClaimDenialKey INT);
CREATE TABLE ApplicationReferrals (ApplicationReferralKey INTEGER PRIMARY KEY, ApplicationKey INT REFERENCES Application,
    ReferralCK INT, dteReferral DATETIME, Notes TEXT);
CREATE TABLE ApplicationTrashStickers (TrashStickerKey INTEGER PRIMARY KEY, ApplicationKey INT REFERENCES Application,
    StickerCount INT, BagCount INT, dteDisbursed DATETIME);
CREATE TABLE Transmittals (TransmittalKey INTEGER PRIMARY KEY, TransmittalNmbr VARCHAR(20), AgencyKey INT,
    EAPVendorKey INT, dteTransmittal DATETIME, dtePaid DATETIME);
CREATE TABLE IncomePeriods (IncomeFrequencyTypeKey INTEGER PRIMARY KEY, FrequencyDesc VARCHAR(50), FrequencyName VARCHAR(10));
CREATE TABLE MobileCarriers (SMSCarrierKey INTEGER PRIMARY KEY, CarrierName VARCHAR(50), EmailDomain VARCHAR(100));

-- Setup and administration: code categories, master vendors, notifications, settings,
-- user system versions, application exceptions and document management.
CREATE TABLE CodeCategories (CategoryKey INTEGER PRIMARY KEY, CategoryDesc VARCHAR(100));
CREATE TABLE EAPVendorMaster (EAPVendorMasterKey INTEGER PRIMARY KEY, MasterVendorName VARCHAR(100));
CREATE TABLE Notifications (NotificationKey INTEGER PRIMARY KEY, ADMS_DrawKey INT, TransmittalKeyList TEXT,
    ApplicationKeyList TEXT, MessageTypeCK INT, AgencyKey INT, ProgramYear INT, dteCreated DATETIME);
CREATE TABLE Settings (SettingKey INT, AppSetting VARCHAR(100), SettingValue VARCHAR(255), PRIMARY KEY (SettingKey, AppSetting));
CREATE TABLE UserSystemVersions (UserKey INT PRIMARY KEY, WindowsVersion VARCHAR(255), FrameworkVersions VARCHAR(255),
    dteUpdated DATETIME);
CREATE TABLE ApplicationExceptions (ApplicationExceptionKey INTEGER PRIMARY KEY, ApplicationKey INT, ExceptionCode VARCHAR(20),
    UserKey INT, AgencyKey INT, ExceptionReason VARCHAR(255), dteException DATETIME);
CREATE TABLE EntityTypes (EntityTypeKey INTEGER PRIMARY KEY, EntityTypeName VARCHAR(100));
CREATE TABLE DocumentTypes (DocumentTypeKey INTEGER PRIMARY KEY, DocumentTypeName VARCHAR(100), IsActive BIT DEFAULT 1);
CREATE TABLE DocumentTypeEntityTypes (DocumentTypeEntityTypeKey INTEGER PRIMARY KEY, DocumentTypeKey INT REFERENCES DocumentTypes,
    EntityTypeKey INT REFERENCES EntityTypes, IsRequired BIT DEFAULT 0);
CREATE TABLE DocumentEntities (DocumentEntityKey INTEGER PRIMARY KEY, EntityKey INT, EntityTypeKey INT, DocumentKey INT);
CREATE TABLE Documents (DocumentKey INTEGER PRIMARY KEY, DocumentTypeKey INT REFERENCES DocumentTypes, EntityKey INT,
    DocumentName VARCHAR(255), RelativeStoragePath VARCHAR(255), FileName VARCHAR(255), dteAdded DATETIME);
-- The DMS line item an agency fund program is linked to.
ALTER TABLE EAPAgencyFundPrograms ADD COLUMN ProgramLineItemKey INT;
-- What kind of help an agency action records (the actions screen's columns).
ALTER TABLE AgencyActions ADD COLUMN EnergyEducation BIT DEFAULT 0;
ALTER TABLE AgencyActions ADD COLUMN EnergyKits BIT DEFAULT 0;
ALTER TABLE AgencyActions ADD COLUMN FamilyDevelopment BIT DEFAULT 0;

-- ===== The application (intake) data =====================================================
-- The application tables again, with the columns the client's application classes (019 App) and the
-- server's validation read and write (they replace the first outline of these tables above), and the
-- tables of the intake jobs: saved warnings, SSN views, notifications, family development (matrix
-- assessments, action plans with goals and notes) and application audits.
DROP TABLE IF EXISTS Application; DROP TABLE IF EXISTS ApplicationMembers;
DROP TABLE IF EXISTS ApplicationMemberIncomeTypes; DROP TABLE IF EXISTS ApplicationMemberIncomeDetails;
DROP TABLE IF EXISTS MembertoAgencyRelationships; DROP TABLE IF EXISTS ApplicationNotes;
DROP TABLE IF EXISTS ApplicationActions; DROP TABLE IF EXISTS ApplicationClaims;
DROP TABLE IF EXISTS ApplicationReferrals; DROP TABLE IF EXISTS ApplicationTrashStickers;
CREATE TABLE Application (ApplicationKey INTEGER PRIMARY KEY, AgencyKey INT, LocationKey INT, UserKey INT, dteApplication DATETIME,
    ProgramYear INT, VersionGUID UNIQUEIDENTIFIER, EAPApplicationStatus INT, CentralAppStatus INT,
    SummerFillStatus INT, SummerCoolStatus INT, LocalFundStatus INT, HouseNmbr VARCHAR(20), Address1
    VARCHAR(100), Address2 VARCHAR(100), City VARCHAR(50), State VARCHAR(2), ZipCode VARCHAR(5), Zip4
    VARCHAR(4), CountyKey INT, CountyName VARCHAR(50), Township VARCHAR(50), CongressionalDistrict VARCHAR(10), PhoneArea VARCHAR(3),
    PhoneNmbr VARCHAR(8), PhoneExt VARCHAR(6), PhoneDesc VARCHAR(50), DwellingCK INT, OwnershipCK INT,
    HeatFuelCK INT, SecondaryHeatCK INT, CoolingSourceKey INT, ElectricIncluded BIT DEFAULT 0, HeatIncluded BIT DEFAULT 0,
    Subsidized BIT, HeatSourceisOperable BIT, BenefitRegular MONEY, BenefitCrisis MONEY, MatrixPoints INT,
    MatrixAdder MONEY DEFAULT 0, RegionalDifferenceAdder MONEY, ElectricEAPVendorKey INT, HeatEAPVendorKey INT,
    ElectricAccountNumber VARCHAR(50), HeatAccountNumber VARCHAR(50), VendorSponsoredProgramKey INT, HasEAPApp BIT DEFAULT 0, HasCentralApp BIT DEFAULT 0, AppliedAt VARCHAR(10), NoMail BIT, OptInEmail BIT, OptInSMS BIT,
    NotificationEmailAddress VARCHAR(100), SMSAreaCode VARCHAR(3), SMSNmbr VARCHAR(8), SMSCarrierKey INT,
    FamilyTypeCK INT, YearBuilt INT, SignedBy VARCHAR(100), dteSigned DATETIME, NotifyLetterPrinted BIT,
    WaterBenefitAmount MONEY, dteWaterService DATETIME, PrevAppKey INT, Interviewer VARCHAR(100), AccountNmbr VARCHAR(100), AnnualUnitUsage MONEY, AnyoneUseIllegalDrugs BIT, AppliedForWAP BIT,
    AttendedEnergyConservationWorkShop BIT, AttendedProfessionalTraining BIT, AverageUnitRate MONEY,
    BeenAssistedThisYear BIT, BeenExposedToDomesticViolence BIT, BeenInvolvedInSubstanceAbuse BIT, BudgetBilling
    INT, CCDF BIT, CanAccessServices BIT, CanObtainPrescriptions BIT, CaseManagement BIT, CentralDwellingCK INT,
    CentralOwnershipCK INT, ChildAttendsDayCare BIT, ChildAttendsHeadStart BIT, ChildAttendsSchool BIT,
    ChildDevelopmentConcerns VARCHAR(255), ChildScholarshipprogram BIT, ChildrenAttendSchoolRegularly BIT,
    ChildrenHavePrimaryCareDoctor BIT, ChildrenImmunizationsCurrent BIT, ChildrenPrimaryLanguageCK INT,
    ChildrenSchoolPerformance VARCHAR(100), CoPaymentsPaid BIT, CurrentJobYears INT, DoesDrive BIT,
    DriversLicenseCurrent BIT, DwellingMonthlyCost FLOAT, DwellingPaymentPaidConsistantly BIT,
    DwellingPreviouselyWeatherized BIT, DwellingSafeAndSecure BIT, EF_SP BIT, EVClaimDenialKey INT,
    ElectricAdder MONEY DEFAULT 0, EmergencyShelter BIT, EmploymentTypeCK INT, EnergyClassAttended VARCHAR(100),
    EverSeekAssistance BIT, ExceptionCode VARCHAR(100), FSS BIT, FamilyBeenExposedToDomesticViolence BIT, Farmer
    BIT, FoodPantry BIT, FoodStamps BIT, Gender VARCHAR(1), HOHHasPrimaryCareDoctor BIT, HVClaimDenialKey INT,
    HadRecourseFromSubstanceAbuse BIT, HaveBenefits BIT, HaveDriversLicense BIT,
    HavePositiveInteractionWithChildren BIT, HaveSoughtCounselingForAbuse BIT, HaveVehicleInsurance BIT,
    HeatSourceInstallationyear INT, HighSchoolDiplomaCK INT, HoosierRX BIT, IDA BIT,
    ImmediateMedicalAttentionMet BIT, IncomeMeetsBasicExpenses BIT, IncomeTypesString VARCHAR(100),
    IntakeLocationDescription VARCHAR(100), IsHouseholdWithinCityLimits BIT, LackOftransportation BIT,
    LifeLineLinkup BIT, LocationDesc VARCHAR(100), MatrixAmountPer MONEY DEFAULT 0, Migrant BIT,
    MostTransportationNeedsMet BIT, NameOnAccount VARCHAR(100), OwnVehicle BIT, PrevAppIncomeCodes VARCHAR(100),
    PreviousSummerFill MONEY, PublicTransportationAvailable BIT, ReceiveDayCareBooksSchoolLunchAssistance BIT,
    ReceiveMedSelectInfoCK INT, ReceivedMedicaidSelectInfo BIT, ReceivedUtilityAssistance BIT,
    RelyOnOthersToAccessServices BIT, ReturnedMedicaidSelectInfo BIT, Safetynet BIT, SalvationArmy BIT,
    SchoolName VARCHAR(100), SeasonalFarmer BIT, Section8 BIT, SeekAssistanceFromCK INT, SignRelatCK INT,
    SocialGroups VARCHAR(100), SpecialReview BIT, SpecialSkills VARCHAR(100), ThreeMonthsOverdue BIT,
    TotalAnnualUtilityCost MONEY, TransportationNeedsDescription VARCHAR(100), UseEarnedIncome BIT,
    UseFreeClinics BIT, UtilitiesOn BIT, UtilityCompanyKey INT, UtilityProviders VARCHAR(100),
    VehicleRegisteredByHOH BIT, VehiclesCurrentlyRegistered BIT, VehiclesReliable BIT, WIC BIT,
    WaterBenefitAmount2 FLOAT, WaterHeaterInstallationYear INT, WaterProgramKey INT, dteWaterService2 DATETIME);
CREATE TABLE ApplicationMembers (AppMemberKey INTEGER PRIMARY KEY, ApplicationKey INT, PersonKey INT, FirstName VARCHAR(50), MiddleInitial
    VARCHAR(1), LastName VARCHAR(50), Suffix VARCHAR(5), SSN VARCHAR(9), DOB DATETIME, Gender VARCHAR(1), IsHOH
    BIT, SignRelatCK INT, Race2CK INT, EthnicityCK INT, Disabled BIT, Veteran BIT, HighSchoolDiplomaCK INT,
    EmploymentTypeCK INT, InsuranceTypeCK INT, HealthInsurance BIT, Farmer BIT, Migrant BIT, SeasonalFarmer BIT,
    UseEarnedIncome BIT, Income MONEY, EMailAddress VARCHAR(100), SchoolYears INT, UniqueKey VARCHAR(36));
CREATE TABLE ApplicationMemberIncomeTypes (AppMembersIncomeTypeKey INTEGER PRIMARY KEY, ApplicationKey INT, AppMemberKey INT, CodeKey INT, IncomeTypeCK
    INT, IncomeDesc VARCHAR(100), IsSelected BIT);
CREATE TABLE ApplicationMemberIncomeDetails (ApplicationMemberIncomeDetailKey INTEGER PRIMARY KEY, ApplicationKey INT, AppMemberKey INT, FullName
    VARCHAR(100), IncomeTypeAbbrev VARCHAR(20), IncomeDesc VARCHAR(100), IncomeAmount MONEY, PayCount FLOAT,
    FrequencyCount FLOAT, FrequencyDesc VARCHAR(50), StartDate DATETIME, EndDate DATETIME, PayPeriodCount FLOAT,
    IncomeLineTotal MONEY, IncomeTypeCK INT, IncomeFrequencyTypeKey INT, LineTotalWasOverridden BIT, IsSelected
    BIT);
CREATE TABLE MembertoAgencyRelationships (AppMemberKey INT, ApplicationKey INT, AgencyKey INT, SignRelatCK INT);
CREATE TABLE ApplicationNotes (ApplicationNoteKey INTEGER PRIMARY KEY, ApplicationKey INT, Topic VARCHAR(100), Notes TEXT,
    dteNote DATETIME, UserKey INT, Internal BIT, UniqueKey VARCHAR(36));
CREATE TABLE ApplicationActions (ApplicationActionKey INTEGER PRIMARY KEY, ApplicationKey INT, ActionKey INT, UserKey INT, dteAction DATETIME,
    Notes TEXT, UniqueKey VARCHAR(36));
CREATE TABLE ApplicationClaims (ClaimKey INTEGER PRIMARY KEY, ApplicationKey INT, LocationKey INT, EAPVendorKey INT, EAPFPKey INT, ClaimTypeCK
    INT, ClaimStatusCK INT, UserKey INT, BillToName VARCHAR(100), BillToAppMemberKey INT, BillToFirstName
    VARCHAR(50), BillToLastName VARCHAR(50), IsLandLord BIT, IsPOA BIT, IsThirdParty BIT, AccountNmbr
    VARCHAR(50), PremiseCode VARCHAR(50), dteClaim DATETIME, ClaimAmount MONEY, TaxAmount MONEY, HasTaxAmount
    BIT, UnitCount INT, TransmittalKey INT, dtePaid DATETIME, dteFiscal DATETIME, EVClaimDenialKey INT,
    HVClaimDenialKey INT, UniqueKey VARCHAR(36));
CREATE TABLE ApplicationReferrals (ApplicationReferralKey INTEGER PRIMARY KEY, ApplicationKey INT, ReferralCK INT, dteReferral DATETIME, Notes
    TEXT, UniqueKey VARCHAR(36));
CREATE TABLE ApplicationTrashStickers (TrashStickerKey INTEGER PRIMARY KEY, ApplicationKey INT, StickerCount INT, BagCount INT, dteDisbursed DATETIME,
    UniqueKey VARCHAR(36));
CREATE TABLE ApplicationMatrix (ApplicationKey INT, MatrixInternalId INT, PointValue INT, PointAward INT, BenefitAmount MONEY);
CREATE TABLE ApplicationWarnings (ApplicationWarningKey INTEGER PRIMARY KEY, ApplicationKey INT, RuleDesc VARCHAR(500), dteWarning DATETIME);
-- Who viewed the SSNs of an application, and when.
CREATE TABLE SSNViewingLog (SSNViewingLogKey INTEGER PRIMARY KEY, UserKey INT, ApplicationKey INT, dteApplication DATETIME,
    HohSSN VARCHAR(9), MemberSSNs VARCHAR(500), dteViewed DATETIME);
CREATE TABLE ApplicationNotifications (ApplicationNotificationKey INTEGER PRIMARY KEY, ApplicationKey INT, MessageTypeCK INT, dteCreated DATETIME,
    dteSent DATETIME);
CREATE TABLE FDMatrixAssessment (FDMatrixAssessmentKey INTEGER PRIMARY KEY, ApplicationKey INT, AssessmentDate DATETIME, Score INT,
    Description VARCHAR(500), AssessmentTypeKey INT);
-- The threshold a matrix assessment gives each life area, with its points and note.
CREATE TABLE FDMatrixAssessmentDetails (FDMatrixAssessmentKey INT, FDMatrixLifeAreaKey INT, FDMatrixThresholdKey INT, Points INT, Note TEXT,
    PRIMARY KEY (FDMatrixAssessmentKey, FDMatrixLifeAreaKey));
CREATE TABLE FDActionPlan (FDActionPlanKey INTEGER PRIMARY KEY, ApplicationKey INT, ActionPlanDate DATETIME, GoalNumber INT, RevisionNumber
    INT, FDMatrixLifeAreaKey INT, GoalThresholdNumber INT, InitialThresholdNumber INT);
CREATE TABLE FDActionPlanGoals (FDActionPlanGoalKey INTEGER PRIMARY KEY, FDActionPlanKey INT, GoalDurationNumber INT, GoalLetter VARCHAR(5),
    Narrative TEXT, TargetDate DATETIME, CompletedDate DATETIME);
CREATE TABLE FDActionPlanNotes (FDActionPlanNoteKey INTEGER PRIMARY KEY, FDActionPlanKey INT, NoteDate DATETIME, Narrative TEXT, UserKey INT);
CREATE TABLE AuditQuestionCategories (QuestionCategoryKey INTEGER PRIMARY KEY, CategoryDescription VARCHAR(100), ListOrder INT);
CREATE TABLE AuditQuestions (QuestionKey INTEGER PRIMARY KEY, QuestionCategoryKey INT, QuestionText VARCHAR(500), AgencyKey INT DEFAULT 0,
    StateOnly BIT DEFAULT 0, IsActive BIT DEFAULT 1, ListOrder INT);
CREATE TABLE AuditQuestionAnswers (QuestionAnswerKey INTEGER PRIMARY KEY, QuestionKey INT, Answer VARCHAR(100), IsPositive BIT, ListOrder INT);
-- The answers and comments an application's audit gave, per question (agency and state side).
CREATE TABLE AuditQuestionsAnswered (ApplicationKey INT, QuestionKey INT, AgencyQuestionAnswerKey INT, StateQuestionAnswerKey INT,
    AgencyComment VARCHAR(500), StateComment VARCHAR(500), PRIMARY KEY (ApplicationKey, QuestionKey));
-- An application's audit: pulled and completed on the agency and the state side.
CREATE TABLE ApplicationAudits (ApplicationKey INTEGER PRIMARY KEY, AgencyKey INT, AgencyPulled BIT DEFAULT 0, StatePulled BIT DEFAULT 0,
    DateAgencyPulled DATETIME, DateStatePulled DATETIME, AgencyCompleted BIT DEFAULT 0, StateCompleted BIT DEFAULT 0,
    DateAgencyCompleted DATETIME, DateStateCompleted DATETIME, AgencyUserKey INT, StateUserKey INT);
-- The matrix adder of each county's region (the client's application takes it as its MatrixAdder).
ALTER TABLE Counties ADD COLUMN RegionalDifferenceAdder MONEY DEFAULT 0;

-- ===== Report data ======================================================================
-- Audit trails of claims and matrix scores, the notification letters printed (one row a print, in
-- batches), and one view of the application with the head of household, location, county and status
-- that the report procedures (procs/rpt*_sel.sql) share.
CREATE TABLE ApplicationClaimsAudit (ClaimAuditKey INTEGER PRIMARY KEY, ClaimKey INT, ApplicationKey INT, UserKey INT,
    dteAudit DATETIME, AuditAction VARCHAR(50), ClaimAmount MONEY, ClaimStatusCK INT);
CREATE TABLE ApplicationMatrixAudit (MatrixAuditKey INTEGER PRIMARY KEY, ApplicationKey INT, UserKey INT, dteAudit DATETIME,
    MatrixPoints INT, MatrixAdder MONEY, BenefitRegular MONEY);
CREATE TABLE NotificationLetters (NotificationLetterKey INTEGER PRIMARY KEY, ApplicationKey INT, AgencyKey INT, BatchNmbr INT,
    PrintNmbr INT, dtePrinted DATETIME);
CREATE VIEW rptApplicants AS
SELECT a.ApplicationKey, a.AgencyKey, g.AgencyName, a.LocationKey, l.LocationDesc AS LocationDesc, a.UserKey, a.ProgramYear,
    a.dteApplication AS ApplicationDate, a.EAPApplicationStatus, s.CodeDescription AS StatusDesc,
    h.LastName || ', ' || h.FirstName AS HOHName, h.FirstName, h.LastName, h.SSN, h.DOB, a.HouseNmbr, a.Address1, a.Address2,
    a.City, a.State, a.ZipCode, a.CountyKey, c.CountyName, a.PhoneArea, a.PhoneNmbr, a.OwnershipCK, a.HeatFuelCK,
    a.ElectricEAPVendorKey, a.HeatEAPVendorKey, a.ElectricAccountNumber, a.HeatAccountNumber, a.Subsidized, a.AppliedAt,
    a.SpecialReview, a.HasEAPApp, a.MatrixPoints AS MatrixScore, a.BenefitRegular, a.BenefitCrisis,
    a.VendorSponsoredProgramKey, a.WaterBenefitAmount, a.dteWaterService, a.NotifyLetterPrinted,
    (SELECT COUNT(*) FROM ApplicationMembers x WHERE x.ApplicationKey = a.ApplicationKey) AS HouseholdSize,
    (SELECT COALESCE(SUM(x.Income), 0) FROM ApplicationMembers x WHERE x.ApplicationKey = a.ApplicationKey) AS HouseholdIncome
FROM Application a
LEFT JOIN ApplicationMembers h ON h.ApplicationKey = a.ApplicationKey AND h.IsHOH = 1
LEFT JOIN Agency g ON g.AgencyKey = a.AgencyKey
LEFT JOIN AgencyLocations l ON l.AgencyLocationKey = a.LocationKey
LEFT JOIN Codes s ON s.CodeKey = a.EAPApplicationStatus
LEFT JOIN Counties c ON c.CountyKey = a.CountyKey;

-- ===== Transmittals, payments, batch claims, monitoring ==================================
-- A transmittal's batch (one run of an agency), whether it is a moratorium run, who ran it, when it
-- went to fiscal and came back from the vendor, and the ADMS draw its claims became.
ALTER TABLE Transmittals ADD COLUMN BatchNmbr INT;
ALTER TABLE Transmittals ADD COLUMN IsMoratorium BIT DEFAULT 0;
ALTER TABLE Transmittals ADD COLUMN UserKey INT;
ALTER TABLE Transmittals ADD COLUMN dteFiscal DATETIME;
ALTER TABLE Transmittals ADD COLUMN DateReturnedFromVendor DATETIME;
ALTER TABLE Transmittals ADD COLUMN ADMS_DrawKey INT;
-- ADMS: the award a master funding program's returns of funds go to, and the line items an agency
-- fund program draws from.
CREATE TABLE MasterFundingProgramPIAwards (MasterFundingProgramKey INT PRIMARY KEY, ADMS_PI_DevelopmentProgramKey INT);
ALTER TABLE EAPAgencyFundPrograms ADD COLUMN PI_ProgramLineItemKey INT;
-- Claims created together for many applications (batch claims).
CREATE TABLE BatchClaims (BatchClaimKey INTEGER PRIMARY KEY, BatchClaimID VARCHAR(50) UNIQUE, AgencyKey INT, UserKey INT,
    dteCreated DATETIME, TtlClaims INT, TtlAllocatedAmt MONEY);
ALTER TABLE ApplicationClaims ADD COLUMN BatchClaimKey INT;
-- Monitoring: the criteria a session pulls applications by, the sessions with their applications,
-- transmittals, comments, required actions, findings and interview responses.
CREATE TABLE MonitorCriteria (CriteriaCodeKey INTEGER PRIMARY KEY, CriteriaDescription VARCHAR(100), DefaultValue INT,
    AllowMultiSelect BIT, ListOrder INT);
CREATE TABLE MonitorSeverityTypes (SeverityKey INTEGER PRIMARY KEY, SeverityText VARCHAR(50));
CREATE TABLE MonitorCategories (CategoryKey INTEGER PRIMARY KEY, CategoryName VARCHAR(100));
CREATE TABLE MonitorInterviewQuestions (InterviewQuestionKey INTEGER PRIMARY KEY, QuestionText VARCHAR(500), IsActive BIT DEFAULT 1);
CREATE TABLE MonitorSessions (SessionKey INTEGER PRIMARY KEY, AgencyKey INT, UserKey INT, DatePulled DATETIME, DateOnSite DATETIME,
    SessionTitle VARCHAR(100), AppCount INT, AppStartDate DATETIME, AppEndDate DATETIME, SuggestedImprovements TEXT,
    ResponseRequiredBy DATETIME);
CREATE TABLE MonitorSessionCriteria (SessionKey INT, CriteriaCodeKey INT, SelectedValue INT);
CREATE TABLE MonitorSessionApplications (SessionKey INT, ApplicationKey INT, Income MONEY, MatrixPoints INT,
    PRIMARY KEY (SessionKey, ApplicationKey));
CREATE TABLE MonitorApplicationComments (ApplicationCommentKey INTEGER PRIMARY KEY, SessionKey INT, ApplicationKey INT,
    Comment TEXT, SeverityKey INT);
CREATE TABLE MonitorSessionTransmittals (SessionKey INT, TransmittalKey INT, VendorPaidOnTime BIT,
    PRIMARY KEY (SessionKey, TransmittalKey));
CREATE TABLE MonitorTransmittalComments (TransmittalCommentKey INTEGER PRIMARY KEY, SessionKey INT, TransmittalKey INT,
    Comment TEXT, SeverityKey INT);
CREATE TABLE MonitorRequiredActions (RequiredActionKey INTEGER PRIMARY KEY, SessionKey INT, CategoryKey INT, ActionText TEXT);
CREATE TABLE MonitorFindings (SessionKey INT, CategoryKey INT, SeverityKey INT, PRIMARY KEY (SessionKey, CategoryKey));
CREATE TABLE MonitorSessionComments (SessionCommentKey INTEGER PRIMARY KEY, SessionKey INT, Comment TEXT, SeverityKey INT);
CREATE TABLE MonitorInterviewResponses (InterviewResponseKey INTEGER PRIMARY KEY, SessionKey INT, InterviewQuestionKey INT,
    RespondentFirstName VARCHAR(50), RespondentLastName VARCHAR(50), ResponseText TEXT);

-- ===== Main window: messages carry their sender and expiry (001 Messages, 029 View Messages) =====
ALTER TABLE Messages ADD COLUMN FromUserKey INT;
ALTER TABLE Messages ADD COLUMN dteExpire DATETIME;
-- Vendors carry the account number and premise code masks the claim entry uses (006 Vendor, 020 claims).
ALTER TABLE EAPVendor ADD COLUMN AccountNumberMask VARCHAR(50);
ALTER TABLE EAPVendor ADD COLUMN PremiseMask VARCHAR(50);

-- ===== Fund programs keep their description, annual budgets the agencies a new one is added for (015 FundProgram, AnnualBudget) =====
ALTER TABLE EAPFundPrograms ADD COLUMN FundDescription VARCHAR(255);
ALTER TABLE EAPAFPFiscal ADD COLUMN InsertAgencyKeys VARCHAR(500);
