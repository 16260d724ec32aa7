-- Sample data for trying the program: one state agency and one local agency with locations and
-- counties, users (password of every sample user: riaa; PWD holds its SHA1 in upper-case hex, as
-- RIAAIdentity.EncryptPassword makes it), codes, vendors, fund programs, matrices, poverty
-- guidelines, program years and the license row RIAAInit reads.
-- Service URLs point at this machine (run-server.sh puts in the ports it uses).

INSERT INTO ErrorCode VALUES (50001, 'The record was changed by another user.');

INSERT INTO RIAALicense VALUES ('Indiana', 'County', 25);

INSERT INTO EAPProgramSettings VALUES (158, 29, 191, 195, 160, 25, 0, 0);

-- Codes: CodeKey = the internal ID the server and client look codes up by.
INSERT INTO Codes (CodeKey, CategoryKey, CodeName, CodeDescription, InternalID, ListOrder) VALUES
 (45, 1, 'ELC', 'Electric', 45, 1), (46, 1, 'HF', 'Heating Fuel', 46, 2), (47, 1, 'FAN', 'Fans', 47, 3),
 (48, 1, 'AC', 'Air Conditioner', 48, 4), (49, 1, 'SF', 'Summer Fill', 49, 5), (56, 1, 'CEL', 'Cooling Electric', 56, 6),
 (35, 4, 'SF', 'Single Female', 35, 1), (36, 4, 'SM', 'Single Male', 36, 2), (37, 4, 'TP', 'Two Parent', 37, 3),
 (38, 4, 'TA', 'Two Adults', 38, 4), (39, 4, 'SP', 'Single Person', 39, 5), (40, 4, 'OT', 'Other', 40, 6),
 (2, 5, 'NG', 'Natural Gas', 2, 1), (12, 5, 'KER', 'Kerosene', 12, 2), (13, 5, 'LP', 'LP Gas', 13, 3),
 (14, 5, 'OIL', 'Oil', 14, 4), (15, 5, 'WD', 'Wood', 15, 5), (16, 5, 'COAL', 'Coal', 16, 6), (17, 5, 'ELEC', 'Electric', 17, 7),
 (20, 7, 'EMP', 'Employment Earnings', 20, 1), (24, 7, 'SSI', 'SSI', 24, 2), (29, 7, 'SELF', 'Self Employment', 29, 3),
 (30, 7, 'OTH', 'Other Income', 30, 4),
 (7, 8, 'W', 'White', 7, 1),
 (57, 9, 'WAP', 'Weatherization', 57, 1), (58, 9, 'REACH', 'Reach', 58, 2), (59, 9, 'OTH', 'Other', 59, 3),
 (31, 10, 'ACT', 'Active', 31, 1), (32, 10, 'DIS', 'Disconnect', 32, 2),
 (76, 16, 'MH', 'Mobile Home', 76, 1), (77, 16, 'SBS', 'Site Built Single', 77, 2), (78, 16, 'SBM', 'Site Built Multi-Unit', 78, 3),
 (80, 17, 'OWN', 'Own', 80, 1), (81, 17, 'RENT', 'Rent', 81, 2), (82, 17, 'SHEL', 'Shelter', 82, 3),
 (98, 18, 'SELF', 'Self', 98, 1),
 (158, 20, 'EAP', 'Energy Assistance Program', 158, 1),
 (160, 29, 'APP', 'Approved', 160, 1), (161, 29, 'DEN', 'Denied', 161, 2), (162, 29, 'INC', 'Incomplete', 162, 3),
 (163, 29, 'STI', 'Status Incomplete', 163, 4), (199, 29, 'NA', 'Not Applying For', 199, 5),
 (300, 30, 'UTIL', 'Utility', NULL, 1), (301, 30, 'FUEL', 'Fuel Dealer', NULL, 2),
 (191, 35, 'APP', 'Approved', 191, 1), (195, 36, 'APP', 'Approved', 195, 1),
 (291, 43, 'W', 'White', 291, 1), (295, 44, 'NH', 'Not Hispanic', 295, 1);

INSERT INTO Counties (CountyKey, CountyID, CountyName, CountyState) VALUES
 (1, '01', 'Adams', 'IN'), (2, '02', 'Allen', 'IN'), (3, '49', 'Marion', 'IN'), (4, '53', 'Monroe', 'IN');

INSERT INTO Agency (AgencyKey, AAANmbr, AgencyName, FedID, IsState, HouseNmbr, Address1, Address2, City, State, ZipCode, Zip4, CountyKey,
    PhoneArea, PhoneNmbr, PhoneExt, MainLocationKey, dteFiscalStart, EAPContact, AppealToPerson, ADMS_OrganizationKey, CurrentProgramYear) VALUES
 (1, '000', 'State Energy Office', '35-0000001', 1, '100', 'N Senate Ave', '', 'Indianapolis', 'IN', '46204', '', 3,
    '317', '555-0100', '', 1, '2025-10-01 00:00:00', 'State Contact', '', 1, 2026),
 (2, '101', 'Monroe Community Action', '35-0000002', 0, '200', 'W Kirkwood Ave', '', 'Bloomington', 'IN', '47404', '', 4,
    '812', '555-0200', '', 2, '2025-10-01 00:00:00', 'Local Contact', '', 2, 2026);

INSERT INTO AgencyLocations (AgencyLocationKey, AgencyKey, LocationDesc, IsActive, MainLocationKey) VALUES
 (1, 1, 'State Office', 1, 1), (2, 2, 'Bloomington Main Office', 1, 1), (3, 2, 'Ellettsville Outreach', 1, 0);

INSERT INTO AgencyCounties VALUES (1, 1), (1, 2), (1, 3), (1, 4), (2, 4);

INSERT INTO Users (UserKey, AgencyKey, FirstName, LastName, Login, PWD, Initials, Active, Email, Roles, DefaultLocationKey,
    OnlySingleLocation, IsEAPUser, EAPMessagesViewedDate, ADMS_UserToken, ADMS_WebServiceURL, ADMS_WebServiceAuthToken,
    CymeNia_RIAAWServices_SupportData_URL) VALUES
 (1, 1, 'Sam', 'State', 'admin', '1EDFDD050D1F75B0E9B4D835C669792999A85CA3', 'SS', 1, 'admin@example.org', 'RSU,RSS', 1,
    1, 1, '2025-10-01 00:00:00', '6F1D3A52-0C4B-4E8A-9D43-2B7E1C5A9F01',
    'http://127.0.0.1:8090/ADMSDataService/Claims/RIAA/default.asmx', 'A3C1E7B9-5D2F-4A60-8B14-7E9D0C3F6A22',
    'http://127.0.0.1:8080/RIAAWService/SupportData.asmx'),
 (2, 2, 'Lee', 'Local', 'worker', '1EDFDD050D1F75B0E9B4D835C669792999A85CA3', 'LL', 1, 'worker@example.org', 'RSA,RETP,RECR', 2,
    0, 1, '2025-10-01 00:00:00', '0B7C4E19-8A2D-4F35-9E61-C5D3A8F20B47',
    'http://127.0.0.1:8090/ADMSDataService/Claims/RIAA/default.asmx', 'A3C1E7B9-5D2F-4A60-8B14-7E9D0C3F6A22',
    'http://127.0.0.1:8080/RIAAWService/SupportData.asmx'),
 (3, 2, 'Ina', 'Inactive', 'former', '1EDFDD050D1F75B0E9B4D835C669792999A85CA3', 'II', 0, NULL, 'RSA', 2,
    1, 1, '2025-10-01 00:00:00', NULL, NULL, NULL, NULL);

INSERT INTO SecurityRoles (SecurityRoleKey, RoleCode, DisplayName) VALUES
 (1, 'RSU', 'Super User'), (2, 'RSS', 'State Supervisor'), (3, 'RSA', 'Agency Supervisor'),
 (4, 'RETP', 'Transmittal Processor'), (5, 'RECR', 'Client Reports'), (6, 'RESR', 'State Reports'),
 (7, 'RESD', 'Supporting Data'), (8, 'REVM', 'Vendor Maintenance');

INSERT INTO EAPVendor (EAPVendorKey, AgencyKey, VendorCode, VendorName, Address1, City, State, ZipCode, County, CountyState,
    CountyName, ContactName, VendorTypeCK, VendorTypeName, VendorTypeDesc, BusinessArea, BusinessNmbr, IsElectric,
    IsHeatingFuel, IsBulkFuel, IsActive, DoesElectronicTransmittals) VALUES
 (1, 0, 'E100', 'Hoosier Power & Light', '1 Power Plaza', 'Indianapolis', 'IN', '46204', 3, 'IN', 'Marion', 'Billing Dept',
    300, 'Utility', 'Utility company', '317', '555-0300', 1, 0, 0, 1, 1),
 (2, 0, 'G200', 'Central Gas Utility', '2 Gas Way', 'Bloomington', 'IN', '47404', 4, 'IN', 'Monroe', 'Accounts',
    300, 'Utility', 'Utility company', '812', '555-0400', 0, 1, 0, 1, 0),
 (3, 2, 'F300', 'Monroe Propane', '3 Tank Rd', 'Ellettsville', 'IN', '47429', 4, 'IN', 'Monroe', 'Owner',
    301, 'Fuel Dealer', 'Bulk fuel dealer', '812', '555-0500', 0, 1, 1, 1, 0);

INSERT INTO VendorSponsoredPrograms VALUES (1, 1, 'Efficient Lighting', 2026, 50, 1);
INSERT INTO AgencyVendorSponsoredPrograms VALUES (2, 1, 1);

INSERT INTO AgencyActions (ActionKey, AgencyKey, ActionDescription, IsActive) VALUES
 (1, 0, 'Application mailed', 1), (2, 0, 'Client called', 1), (3, 2, 'Home visit', 1), (4, 2, 'Old action', 0);

INSERT INTO EAPFundPrograms (EAPFPKey, FundName, InternalID, AgencyKey, CalcMethod, IsActive) VALUES
 (1, 'Regular EAP', 1, 0, 'MTRXR', 1), (2, 'Crisis', 2, 0, 'MTRXR', 1), (3, 'Summer Fill', 3, 0, 'Flat', 1),
 (4, 'Summer Cool', 4, 0, 'Flat', 1), (5, 'Monroe Local Fund', 10, 2, 'MTRXR', 1), (6, 'State Office Fund', 11, 1, 'Flat', 1);
INSERT INTO EAPAgencyFundPrograms (EAPAFPKey, AgencyKey, EAPFPKey, dteStart, dteEnd) VALUES
 (1, 2, 1, '2025-10-01 00:00:00', '2026-09-30 00:00:00'), (2, 2, 2, '2025-10-01 00:00:00', '2026-09-30 00:00:00'),
 (3, 2, 5, '2025-10-01 00:00:00', '2026-09-30 00:00:00');
INSERT INTO EAPAFPFiscal (EAPAFPFiscalKey, EAPAFPKey, EAPFPKey, ProgramYear, EAPVendorKey, dteStart, dteEnd, TANFBudget,
    NonTANFBudget, MaxBenefitAmount, IsElectric, IsHeating) VALUES
 (1, 1, 1, 2026, 0, '2025-10-01 00:00:00', '2026-09-30 00:00:00', 50000, 150000, 1000, 1, 1),
 (2, 2, 2, 2026, 0, '2025-10-01 00:00:00', '2026-09-30 00:00:00', 10000, 40000, 400, 1, 1),
 (3, 3, 5, 2026, 0, '2025-10-01 00:00:00', '2026-09-30 00:00:00', 0, 5000, 150, 0, 1);
INSERT INTO EAPAFPFiscalCountyBudget (EAPAFPFCBKey, EAPAFPFiscalKey, CountyKey, TANFBudget, NonTANFBudget) VALUES
 (1, 1, 4, 50000, 150000), (2, 2, 4, 10000, 40000);
INSERT INTO FundClaimTypes (EFPCTKey, EAPFPKey, ClaimTypeCK) VALUES (1, 1, 45), (2, 1, 46), (3, 2, 45), (4, 2, 46), (5, 5, 46);
INSERT INTO AgencyClaimTypes (AgencyClaimTypeKey, AgencyKey, EFPCTKey) VALUES (1, 2, 1), (2, 2, 2), (3, 2, 3), (4, 2, 4), (5, 2, 5),
 (6, 1, 1), (7, 1, 2);
INSERT INTO MasterFundingPrograms VALUES (1, 'LIHEAP 2026', 2026, 1001);
INSERT INTO CalculationMethods VALUES ('MTRXR', 'Matrix'), ('Flat', 'Flat');

INSERT INTO EAPMatrix (EAPMatrixKey, EAPProgramYear, MatrixInternalId, MatrixCategoryDesc, Factors, Sequence, PointValue,
    PointAward, AmountPer, BenefitAmount) VALUES
 (1, 2026, 1, 'Household Size', '1 person', 1, 1, 1, 0, 0),
 (2, 2026, 2, 'Household Size', '2-3 persons', 2, 2, 2, 0, 0),
 (3, 2026, 10, 'Elderly/Disabled', 'Any member', 3, 3, 3, 0, 0),
 (4, 2026, 20, 'Benefit', '0-5 points', 4, 5, 0, 0, 300),
 (5, 2026, 21, 'Benefit', '6+ points', 5, 10, 0, 0, 500);
-- The matrix's twelve life areas, each with five thresholds keyed as the assessment screen keys them
-- (5 x area - 4 to 5 x area: 10, 8, 6, 4 and 0 points).
INSERT INTO FamilyDevelopmentSupportMatrix SELECT 5 * a.column1 - t.column1, a.column1, t.column2, t.column3, a.column2, a.column2 || ': ' || t.column2
FROM (VALUES (1, 'Income'), (2, 'Adult Education'), (3, 'Employment'), (4, 'Housing'), (5, 'Food'), (6, 'Child Care'),
    (7, 'Health Care'), (8, 'Transportation'), (9, 'Utilities'), (10, 'Support Systems'), (11, 'Family Interaction'),
    (12, 'Addictions')) a,
    (VALUES (4, 'Thriving', 10), (3, 'Self-Sufficient', 8), (2, 'Stable', 6), (1, 'Vulnerable', 4), (0, 'Crisis', 0)) t;
INSERT INTO EAPFuelMatrix (EAPFuelMatrixKey, EAPProgramYear, HeatFuelCK, FuelDesc, MinimumMembers, MaximumMembers,
    MinimumIncome, MaximumIncome, BenefitAmount) VALUES
 (1, 2026, 2, 'Natural Gas', 1, 3, 0, 20000, 350), (2, 2026, 17, 'Electric', 1, 3, 0, 20000, 400),
 (3, 2026, 13, 'LP Gas', 1, 99, 0, 40000, 600);

INSERT INTO EAPPoverty (PovertyKey, Amount, PerPerson, dteEffective, dteEffectiveEndDate, EffectiveDateString) VALUES
 (1, 15060, 5380, '2024-01-01 00:00:00', '2024-12-31 00:00:00', '1/1/2024'),
 (2, 15650, 5500, '2025-01-01 00:00:00', '2079-06-06 00:00:00', '1/1/2025');

INSERT INTO RestrictedSSN (RestrictedSSNKey, AgencyKey, SSN) VALUES (1, 2, 123456789);
INSERT INTO IneligibleClients (IneligiblePersonKey, AgencyKey, UserKey, SSN, FirstName, LastName, DOB, Reason, Ineligible) VALUES
 (1, 2, 2, '987654321', 'Pat', 'Sample', '1970-05-05 00:00:00', 'Fraud finding', 1);

INSERT INTO ZipCodes VALUES ('46204', 'Indianapolis', 'IN', 3), ('47404', 'Bloomington', 'IN', 4), ('47429', 'Ellettsville', 'IN', 4);
INSERT INTO TaxRates (TaxRateKey, TaxRate, dteEffective, dteEffectiveEndDate) VALUES
 (1, 0.07, '2008-04-01 00:00:00', '2079-06-06 00:00:00');
INSERT INTO ProgramYears VALUES (2025, '2024-10-01 00:00:00', '2025-09-30 00:00:00'), (2026, '2025-10-01 00:00:00', '2026-09-30 00:00:00');
INSERT INTO Messages (MessageKey, AgencyKey, dteMessage, Subject, Message) VALUES
 (1, 0, '2025-10-01 00:00:00', 'Program year open', 'The 2026 program year is open for applications.'),
 (2, 2, '2025-10-15 00:00:00', 'Staff meeting', 'Monroe staff meeting Friday.');

INSERT INTO IncomePeriods VALUES (1, 'Day', 'Day'), (2, 'Week', 'Week'), (3, 'Month', 'Month'), (4, 'Year', 'Year');
INSERT INTO MobileCarriers VALUES (1, 'Sample Wireless', 'sms.example.net');

-- Setup and administration.
INSERT INTO CodeCategories VALUES (1, 'Claim Types'), (4, 'Family Types'), (5, 'Heating Fuels'), (7, 'Income Types'),
 (8, 'Races'), (9, 'Referrals'), (10, 'Claim Status'), (16, 'Dwelling Types'), (17, 'Ownership'), (18, 'Relationships'),
 (20, 'Programs'), (29, 'EAP Application Status'), (30, 'Vendor Types'), (35, 'Summer Fill Status'),
 (36, 'Summer Cool Status'), (43, 'Races (new)'), (44, 'Ethnicity');
INSERT INTO EAPVendorMaster VALUES (1, '-- No master vendor --'), (2, 'Hoosier Power & Light (all offices)');
INSERT INTO Settings VALUES (1, 'DocumentStorage', 'documents');
INSERT INTO EntityTypes VALUES (1, 'Application'), (2, 'Vendor'), (3, 'Agency');
INSERT INTO DocumentTypes VALUES (1, 'Proof of income', 1), (2, 'Utility bill', 1);
INSERT INTO DocumentTypeEntityTypes VALUES (1, 1, 1, 1), (2, 2, 1, 0), (3, 2, 2, 0);

-- ===== The application (intake) data =====================================================
-- Every code has its internal ID (= CodeKey): the client's code lookup (018 Codes) keys a table on
-- it and finds nothing when two codes share a NULL one.
UPDATE Codes SET InternalID = CodeKey WHERE InternalID IS NULL;
-- An electric vendor with a sponsored program of Monroe Community Action that has one place.
INSERT INTO EAPVendor (EAPVendorKey, AgencyKey, VendorCode, VendorName, Address1, City, State, ZipCode, VendorTypeCK,
    VendorTypeName, IsElectric, IsHeatingFuel, IsBulkFuel, IsActive) VALUES
 (1201, 0, 'E120', 'Ridge Electric Coop', '3 Ridge Rd', 'Bloomington', 'IN', '47404', 300, 'Utility', 1, 0, 0, 1);
INSERT INTO VendorSponsoredPrograms VALUES (1201, 1201, 'Weatherization Kit', 2026, 1, 1);
INSERT INTO AgencyVendorSponsoredPrograms VALUES (2, 1201, 2);
-- Audit questions an application audit answers (state questions: AgencyKey 0).
INSERT INTO AuditQuestionCategories VALUES (1, 'Eligibility', 1), (2, 'Documentation', 2);
INSERT INTO AuditQuestions VALUES (1, 1, 'Was household income verified for all members?', 0, 0, 1, 1),
 (2, 1, 'Is the benefit amount the one the matrix gives?', 0, 0, 1, 2),
 (3, 2, 'Is a copy of the utility bill on file?', 0, 0, 1, 1);
INSERT INTO AuditQuestionAnswers VALUES (1, 1, 'Yes', 1, 1), (2, 1, 'No', 0, 2), (3, 2, 'Yes', 1, 1), (4, 2, 'No', 0, 2),
 (5, 3, 'Yes', 1, 1), (6, 3, 'No', 0, 2);

-- ===== Report sample data ================================================================
-- Five applications (keys 1501-1505) the reports filter between: two of Monroe Community Action in
-- program year 2026 at different locations, dates, vendors and ownership, one of its previous year,
-- one of the state agency, and one that shares an SSN and address with the first; their members,
-- claims (sent, paid, unsent), referrals, actions, a note, trash bags, exceptions, warnings, audits and
-- notification letters. A TANF income code and a vendor under master vendor 2 with its own program.
INSERT INTO Codes (CodeKey, CategoryKey, CodeName, CodeDescription, InternalID, ListOrder) VALUES
 (1525, 7, 'TANF', 'TANF', 1525, 9);
INSERT INTO EAPVendor (EAPVendorKey, AgencyKey, VendorCode, VendorName, Address1, City, State, ZipCode, VendorTypeCK,
    VendorTypeName, IsElectric, IsHeatingFuel, IsBulkFuel, IsActive, EAPVendorMasterKey) VALUES
 (1501, 0, 'E150', 'Hoosier Power & Light South', '5 Grid Ln', 'Bloomington', 'IN', '47404', 300, 'Utility', 1, 0, 0, 1, 2);
INSERT INTO VendorSponsoredPrograms VALUES (1501, 1501, 'Appliance Rebate', 2026, 20, 1);
INSERT INTO Application (ApplicationKey, AgencyKey, LocationKey, UserKey, dteApplication, ProgramYear, EAPApplicationStatus,
    HouseNmbr, Address1, City, State, ZipCode, CountyKey, PhoneArea, PhoneNmbr, OwnershipCK, HeatFuelCK, Subsidized,
    BenefitRegular, BenefitCrisis, MatrixPoints, ElectricEAPVendorKey, HeatEAPVendorKey, ElectricAccountNumber,
    HeatAccountNumber, VendorSponsoredProgramKey, HasEAPApp, AppliedAt, NotifyLetterPrinted, WaterBenefitAmount,
    dteWaterService, SpecialReview) VALUES
 (1501, 2, 2, 2, '2025-11-05 09:00:00', 2026, 160, '10', 'Elm St', 'Bloomington', 'IN', '47404', 4, '812', '5551501',
    80, 2, 0, 400, 0, 6, 1, 2, 'E-1001', 'G-1001', 1501, 1, 'OFFC', 1, 100, '2025-11-20 00:00:00', 0),
 (1502, 2, 3, 2, '2026-02-10 10:30:00', 2026, 160, '20', 'Oak Ave', 'Ellettsville', 'IN', '47429', 4, '812', '5551502',
    81, 13, 0, 600, 200, 4, 1, 3, 'E-2002', 'P-2002', NULL, 1, 'MAIL', 0, 0, NULL, 1),
 (1503, 2, 2, 2, '2024-12-01 09:00:00', 2025, 160, '10', 'Elm St', 'Bloomington', 'IN', '47404', 4, '812', '5551501',
    80, 2, 0, 350, 0, 6, 1, 2, 'E-1001', 'G-1001', NULL, 1, 'OFFC', 1, 0, NULL, 0),
 (1504, 1, 1, 1, '2025-12-01 11:00:00', 2026, 160, '30', 'Pine Rd', 'Indianapolis', 'IN', '46204', 3, '317', '5551504',
    80, 17, 0, 300, 0, 5, 1, NULL, 'E-4004', NULL, NULL, 1, 'HOME', 0, 0, NULL, 0),
 (1505, 2, 2, 2, '2026-01-15 14:00:00', 2026, 162, '10', 'Elm St', 'Bloomington', 'IN', '47404', 4, '812', '5551505',
    81, 2, 0, 0, 0, 3, 1, 2, 'E-5005', 'G-5005', NULL, 0, 'OFFC', 0, 0, NULL, 0);
INSERT INTO ApplicationMembers (AppMemberKey, ApplicationKey, FirstName, LastName, SSN, DOB, Gender, IsHOH, Race2CK,
    EthnicityCK, Disabled, Income) VALUES
 (1501, 1501, 'Ann', 'Able', '111223333', '1950-03-01 00:00:00', 'F', 1, 291, 295, 0, 9000),
 (1502, 1501, 'Al', 'Able', '111224444', '1948-06-01 00:00:00', 'M', 0, 291, 295, 1, 3000),
 (1503, 1502, 'Bob', 'Baker', '444556666', '1985-07-07 00:00:00', 'M', 1, 291, 295, 0, 30000),
 (1504, 1502, 'Bea', 'Baker', '444557777', '1987-08-08 00:00:00', 'F', 0, 291, 295, 0, 0),
 (1505, 1502, 'Bo', 'Baker', '444558888', '2022-01-01 00:00:00', 'M', 0, 291, 295, 0, 0),
 (1506, 1503, 'Ann', 'Able', '111223333', '1950-03-01 00:00:00', 'F', 1, 291, 295, 0, 8800),
 (1507, 1504, 'Dee', 'Dunn', '777889999', '1970-04-04 00:00:00', 'F', 1, 291, 295, 0, 15000),
 (1508, 1505, 'Carl', 'Cole', '111223333', '1980-09-09 00:00:00', 'M', 1, 291, 295, 0, 20000);
INSERT INTO ApplicationMemberIncomeTypes (AppMembersIncomeTypeKey, ApplicationKey, AppMemberKey, CodeKey, IncomeTypeCK,
    IncomeDesc, IsSelected) VALUES
 (1501, 1501, 1501, 24, 24, 'SSI', 1), (1502, 1502, 1503, 1525, 1525, 'TANF', 1);
INSERT INTO Transmittals (TransmittalKey, TransmittalNmbr, AgencyKey, EAPVendorKey, dteTransmittal, dtePaid) VALUES
 (1501, 'T-1501', 2, 2, '2025-11-20 00:00:00', '2025-12-15 00:00:00'),
 (1502, 'T-1502', 2, 3, '2026-02-20 00:00:00', NULL);
INSERT INTO ApplicationClaims (ClaimKey, ApplicationKey, LocationKey, EAPVendorKey, EAPFPKey, ClaimTypeCK, ClaimStatusCK,
    UserKey, BillToName, AccountNmbr, dteClaim, ClaimAmount, TransmittalKey, dtePaid, EVClaimDenialKey) VALUES
 (1501, 1501, 2, 1, 1, 45, 31, 2, 'Ann Able', 'E-1001', '2025-11-10 00:00:00', 250, NULL, NULL, NULL),
 (1502, 1501, 2, 2, 1, 46, 31, 2, 'Ann Able', 'G-1001', '2025-11-10 00:00:00', 150, 1501, '2025-12-15 00:00:00', NULL),
 (1503, 1502, 3, 3, 2, 46, 31, 2, 'Bob Baker', 'P-2002', '2026-02-15 00:00:00', 600, 1502, NULL, NULL),
 (1504, 1502, 3, 1, 5, 46, 31, 2, 'Bob Baker', 'E-2002', '2026-06-01 00:00:00', 200, NULL, NULL, NULL),
 (1505, 1504, 1, 1, 1, 45, 31, 1, 'Dee Dunn', 'E-4004', '2025-12-05 00:00:00', 300, NULL, NULL, NULL),
 (1506, 1501, 2, 1, 1, 45, 31, 2, 'Ann Able', 'E-1001', '2026-01-05 00:00:00', 120, NULL, NULL, NULL),
 (1507, 1505, 2, 1, 1, 45, 31, 2, 'Carl Cole', 'E-5005', '2026-01-20 00:00:00', 100, NULL, NULL, 161);
INSERT INTO ApplicationReferrals (ApplicationReferralKey, ApplicationKey, ReferralCK, dteReferral) VALUES
 (1501, 1501, 57, '2025-11-05 00:00:00'), (1502, 1502, 58, '2026-02-10 00:00:00');
INSERT INTO ApplicationActions (ApplicationActionKey, ApplicationKey, ActionKey, UserKey, dteAction, Notes) VALUES
 (1501, 1501, 3, 2, '2025-11-06 00:00:00', 'Visited'), (1502, 1502, 3, 2, '2026-02-11 00:00:00', 'Visited'),
 (1503, 1502, 1, 2, '2026-02-10 00:00:00', 'Mailed');
INSERT INTO ApplicationNotes (ApplicationNoteKey, ApplicationKey, UserKey, dteNote, Topic, Notes, Internal) VALUES
 (1502, 1502, 2, '2026-02-11 00:00:00', 'Home visit', 'Furnace pilot out; landlord called', 0);
INSERT INTO ApplicationTrashStickers (TrashStickerKey, ApplicationKey, StickerCount, BagCount, dteDisbursed) VALUES
 (1501, 1501, 0, 2, '2025-11-07 00:00:00'), (1502, 1502, 3, 0, '2026-02-11 00:00:00');
INSERT INTO ApplicationExceptions (ApplicationExceptionKey, ApplicationKey, ExceptionCode, UserKey, AgencyKey, ExceptionReason,
    dteException) VALUES
 (1501, 1501, 'INC', 2, 2, 'Income verified by letter', '2025-11-05 00:00:00'),
 (1502, 1502, 'ADR', 2, 2, 'Address differs from ID', '2026-02-10 00:00:00');
INSERT INTO ApplicationWarnings (ApplicationWarningKey, ApplicationKey, RuleDesc, dteWarning) VALUES
 (1501, 1501, 'Household received a benefit last year', '2025-11-05 09:05:00'),
 (1502, 1502, 'Zero income member', '2026-02-10 10:35:00');
INSERT INTO ApplicationClaimsAudit (ClaimAuditKey, ClaimKey, ApplicationKey, UserKey, dteAudit, AuditAction, ClaimAmount,
    ClaimStatusCK) VALUES
 (1501, 1501, 1501, 2, '2025-11-10 09:00:00', 'Added', 250, 31),
 (1502, 1503, 1502, 2, '2026-02-15 09:00:00', 'Added', 600, 31);
INSERT INTO ApplicationMatrixAudit (MatrixAuditKey, ApplicationKey, UserKey, dteAudit, MatrixPoints, MatrixAdder,
    BenefitRegular) VALUES
 (1501, 1501, 2, '2025-11-05 09:00:00', 6, 0, 400), (1502, 1502, 2, '2026-02-10 10:30:00', 4, 0, 600);
INSERT INTO NotificationLetters (NotificationLetterKey, ApplicationKey, AgencyKey, BatchNmbr, PrintNmbr, dtePrinted) VALUES
 (1501, 1501, 2, 1, 1, '2025-11-21 00:00:00');
INSERT INTO FDMatrixAssessment (FDMatrixAssessmentKey, ApplicationKey, AssessmentDate, Score, Description, AssessmentTypeKey) VALUES
 (1501, 1501, '2025-11-05 00:00:00', 1, 'Intake', 421), (1502, 1501, '2026-02-01 00:00:00', 1, 'Follow-up', 422),
 (1503, 1502, '2026-02-10 00:00:00', 1, 'Intake', 421);
-- The assessment types (category 56) the assessment screen lists; a new assessment is an initial one.
INSERT INTO CodeCategories VALUES (56, 'Assessment Types');
INSERT INTO Codes (CodeKey, CategoryKey, CodeName, CodeDescription, InternalID, ListOrder) VALUES
 (421, 56, 'INIT', 'Initial', 421, 1), (422, 56, 'FOLL', 'Follow-up', 422, 2);
-- The goal durations (category 55) the action plan screen lists.
INSERT INTO CodeCategories VALUES (55, 'Goal Durations');
INSERT INTO Codes (CodeKey, CategoryKey, CodeName, CodeDescription, InternalID, ListOrder) VALUES
 (423, 55, '30 Days', '30 Days', 423, 1), (424, 55, '60 Days', '60 Days', 424, 2), (425, 55, '90 Days', '90 Days', 425, 3);
INSERT INTO FDMatrixAssessmentDetails (FDMatrixAssessmentKey, FDMatrixLifeAreaKey, FDMatrixThresholdKey, Points, Note) VALUES
 (1501, 1, 2, 8, 'Behind on rent'), (1502, 1, 1, 10, 'Lease renewed'), (1503, 1, 1, 10, '');
INSERT INTO FDActionPlan (FDActionPlanKey, ApplicationKey, ActionPlanDate, GoalNumber, RevisionNumber, FDMatrixLifeAreaKey,
    GoalThresholdNumber, InitialThresholdNumber) VALUES
 (1501, 1501, '2025-11-06 00:00:00', 1, 0, 1, 1, 2), (1502, 1502, '2026-02-11 00:00:00', 1, 0, 1, 1, 1);
INSERT INTO FDActionPlanGoals (FDActionPlanGoalKey, FDActionPlanKey, GoalDurationNumber, GoalLetter, Narrative, TargetDate,
    CompletedDate) VALUES
 (1501, 1501, 425, 'A', 'Catch up on rent', '2026-01-31 00:00:00', '2026-01-20 00:00:00'),
 (1502, 1501, 425, 'B', 'Attend a budgeting class', '2026-04-30 00:00:00', NULL),
 (1503, 1502, 425, 'A', 'Keep the lease', '2026-05-31 00:00:00', NULL);

-- ===== Transmittals, payments, batch claims, monitoring ==================================
-- The ADMS award and line items the sample fund programs draw from (stubs/ADMS/seed.xml), one
-- electric vendor with two approved claims not yet on a transmittal (application 1401, Eve Evans of
-- Monroe Community Action) and a gas vendor with one claim and one of no amount (a moratorium) for
-- her, the monitoring criteria, severities, categories and interview questions.
INSERT INTO MasterFundingProgramPIAwards SELECT MasterFundingProgramKey, 1002 FROM MasterFundingPrograms WHERE ADMS_DevelopmentProgramKey = 1001;
UPDATE EAPFundPrograms SET ADMSProgramKey = 501 WHERE EAPFPKey IN (1, 2, 5);
-- The state agency's own Regular EAP (it carries Dee Dunn's claim); Regular EAP and Monroe Local Fund
-- claims are benefits (601), Crisis claims crisis benefits (602).
INSERT INTO EAPAgencyFundPrograms (EAPAFPKey, AgencyKey, EAPFPKey, dteStart, dteEnd) VALUES
 (4, 1, 1, '2025-10-01 00:00:00', '2026-09-30 00:00:00');
UPDATE EAPAgencyFundPrograms SET ProgramLineItemKey = 601, PI_ProgramLineItemKey = 603 WHERE EAPFPKey IN (1, 5);
UPDATE EAPAgencyFundPrograms SET ProgramLineItemKey = 602, PI_ProgramLineItemKey = 603 WHERE EAPFPKey = 2;
INSERT INTO EAPVendor (EAPVendorKey, AgencyKey, VendorCode, VendorName, Address1, City, State, ZipCode, ContactName,
    EmailAddress, VendorTypeCK, VendorTypeName, BusinessArea, BusinessNmbr, IsElectric, IsHeatingFuel, IsBulkFuel, IsActive,
    DoesElectronicTransmittals) VALUES
 (1401, 0, 'E140', 'Wabash Valley Electric', '14 Line Rd', 'Spencer', 'IN', '47460', 'Billing', 'billing@wve.example',
    300, 'Utility', '812', '555-1400', 1, 0, 0, 1, 0),
 (1402, 0, 'G140', 'Owen County Gas', '2 Main St', 'Spencer', 'IN', '47460', 'Accounts', 'accounts@ocg.example',
    300, 'Utility', '812', '555-1410', 0, 1, 0, 1, 0);
INSERT INTO Application (ApplicationKey, AgencyKey, LocationKey, UserKey, dteApplication, ProgramYear, EAPApplicationStatus,
    HouseNmbr, Address1, City, State, ZipCode, CountyKey, OwnershipCK, HeatFuelCK, ElectricIncluded, Subsidized,
    BenefitRegular, MatrixPoints, ElectricEAPVendorKey, ElectricAccountNumber, HasEAPApp, AppliedAt) VALUES
 (1401, 2, 3, 2, '2026-01-08 10:00:00', 2026, 160, '14', 'Maple Ct', 'Ellettsville', 'IN', '47429', 4, 80, 17, 1, 0,
    300, 5, 1401, 'W-1401', 1, 'OFFC');
INSERT INTO ApplicationMembers (AppMemberKey, ApplicationKey, FirstName, LastName, SSN, DOB, Gender, IsHOH, Disabled, Income) VALUES
 (1401, 1401, 'Eve', 'Evans', '222334444', '1955-02-02 00:00:00', 'F', 1, 0, 14000);
INSERT INTO ApplicationClaims (ClaimKey, ApplicationKey, LocationKey, EAPVendorKey, EAPFPKey, ClaimTypeCK, ClaimStatusCK,
    UserKey, BillToName, BillToFirstName, BillToLastName, AccountNmbr, PremiseCode, dteClaim, ClaimAmount, HasTaxAmount) VALUES
 (1401, 1401, 3, 1401, 1, 45, 31, 2, 'Eve Evans', 'Eve', 'Evans', 'W-1401', '01', '2026-01-10 00:00:00', 210, 0),
 (1402, 1401, 3, 1401, 1, 45, 31, 2, 'Eve Evans', 'Eve', 'Evans', 'W-1401', '01', '2026-01-12 00:00:00', 90, 0),
 (1403, 1401, 3, 1402, 1, 46, 31, 2, 'Eve Evans', 'Eve', 'Evans', 'G-1401', '02', '2026-01-15 00:00:00', 75, 0),
 (1404, 1401, 3, 1402, 1, 46, 31, 2, 'Eve Evans', 'Eve', 'Evans', 'G-1401', '02', '2026-01-20 00:00:00', 0, 0);
INSERT INTO MonitorCriteria VALUES (1, 'Location', -1, 1, 1), (2, 'Application Status', -1, 1, 2), (3, 'Heating Fuel', -1, 1, 3);
INSERT INTO MonitorSeverityTypes VALUES (1, 'Observation'), (2, 'Concern'), (3, 'Finding');
INSERT INTO MonitorCategories VALUES (1, 'Eligibility'), (2, 'Documentation'), (3, 'Vendor Payments');
INSERT INTO MonitorInterviewQuestions VALUES (1, 'How are applicants told about the program?', 1),
 (2, 'How are income documents checked?', 1);

-- ===== A self-pay vendor (vendor type Self Pay, internal ID 173) with a transmittal of Bob
-- Baker's 40-dollar claim not yet sent to fiscal (the self-pay summary of the transmittals sent to
-- fiscal), and a letter printed for Dee Dunn (1504) whose application was never flagged (the notify
-- letter flag utility).
INSERT INTO EAPVendor (EAPVendorKey, AgencyKey, VendorCode, VendorName, Address1, City, State, ZipCode, VendorTypeCK,
    VendorTypeName, IsElectric, IsHeatingFuel, IsBulkFuel, IsActive) VALUES
 (1601, 2, 'S160', 'Baker Self Pay', '20 Oak Ave', 'Ellettsville', 'IN', '47429', 173, 'Self Pay', 0, 1, 1, 1);
INSERT INTO Transmittals (TransmittalKey, TransmittalNmbr, AgencyKey, EAPVendorKey, dteTransmittal) VALUES
 (1601, 'T-1601', 2, 1601, '2026-03-02 00:00:00');
INSERT INTO ApplicationClaims (ClaimKey, ApplicationKey, LocationKey, EAPVendorKey, EAPFPKey, ClaimTypeCK, ClaimStatusCK,
    UserKey, BillToName, AccountNmbr, dteClaim, ClaimAmount, TransmittalKey) VALUES
 (1601, 1502, 3, 1601, 1, 46, 31, 2, 'Bob Baker', 'P-2002', '2026-03-01 00:00:00', 40, 1601);
-- Bob Baker's application 1502 as the application form saves it: a dwelling type, its claims billed
-- to Bob.
UPDATE Application SET DwellingCK = 77 WHERE ApplicationKey = 1502;
UPDATE ApplicationClaims SET BillToAppMemberKey = 1503 WHERE ApplicationKey = 1502;
-- A claim saved by the client has a tax amount of 0 (the claims total adds it).
UPDATE ApplicationClaims SET TaxAmount = 0;
-- Each sample application has the version a save of it checks (a save gives it a new one).
UPDATE Application SET VersionGUID = hex(randomblob(4)) || '-' || hex(randomblob(2)) || '-' || hex(randomblob(2)) || '-'
    || hex(randomblob(2)) || '-' || hex(randomblob(6)) WHERE VersionGUID IS NULL;
INSERT INTO NotificationLetters (NotificationLetterKey, ApplicationKey, AgencyKey, BatchNmbr, PrintNmbr, dtePrinted) VALUES
 (1502, 1504, 1, 1, 1, '2025-12-10 00:00:00');

-- ===== Main window: the sample vendors have empty text where none was given, as the vendor
-- class (006 Vendor) reads its fields without a null check (Vendors screen).
UPDATE EAPVendor SET Address2 = COALESCE(Address2, ''), Zip4 = COALESCE(Zip4, ''), County = COALESCE(County, 0),
    CountyState = COALESCE(CountyState, ''), CountyName = COALESCE(CountyName, ''), ContactName = COALESCE(ContactName, ''),
    EmailAddress = COALESCE(EmailAddress, ''), VendorTypeName = COALESCE(VendorTypeName, ''), VendorTypeDesc = COALESCE(VendorTypeDesc, ''),
    BusinessArea = COALESCE(BusinessArea, ''), BusinessNmbr = COALESCE(BusinessNmbr, ''), BusinessExt = COALESCE(BusinessExt, ''),
    TollFreeArea = COALESCE(TollFreeArea, ''), TollFreeNmbr = COALESCE(TollFreeNmbr, ''), TollFreeExt = COALESCE(TollFreeExt, ''),
    FaxArea = COALESCE(FaxArea, ''), FaxNmbr = COALESCE(FaxNmbr, ''), FaxExt = COALESCE(FaxExt, ''),
    FileHeaderCompanyCode = COALESCE(FileHeaderCompanyCode, ''), BatchHeaderSourceCode = COALESCE(BatchHeaderSourceCode, ''),
    BatchHeaderAgencyCode = COALESCE(BatchHeaderAgencyCode, ''), BatchFooterSourceCode = COALESCE(BatchFooterSourceCode, ''),
    BatchFooterAgencyCode = COALESCE(BatchFooterAgencyCode, ''), PaymentDetailSourceCode = COALESCE(PaymentDetailSourceCode, ''),
    PaymentDetailAgencyCode = COALESCE(PaymentDetailAgencyCode, ''), VendorCode = COALESCE(VendorCode, ''),
    DoesElectronicTransmittals = COALESCE(DoesElectronicTransmittals, 0), GroupTransmittals = COALESCE(GroupTransmittals, 0);
-- The EDI file header takes a two-character company code, unique for the cycle (030 EDIGeneration).
UPDATE EAPVendor SET FileHeaderCompanyCode = printf('%02d', EAPVendorKey % 100) WHERE FileHeaderCompanyCode = '';
-- ===== The sample fund programs are described by their names (015 FundProgram) =====
UPDATE EAPFundPrograms SET FundDescription = FundName;

-- ===== Codes of every category the client lists (018 Codes.CodeCategories) and of every
-- internal ID it looks a code up by (Codes.CommonInternalIDs, HighSchoolDiplomaType, the employment
-- option set's 228/229 of the application form). A code the client finds by its internal ID keeps
-- that ID as its key; the others take keys from 1101 up.
INSERT INTO Codes (CodeKey, CategoryKey, CodeName, CodeDescription, InternalID, ListOrder) VALUES
 (1101, 2, 'INC', 'Over income guidelines', 1101, 1), (1102, 2, 'DOC', 'Missing documentation', 1102, 2),
 (1103, 2, 'RES', 'Not responsible for energy costs', 1103, 3),
 (10200, 5, 'CORN', 'Corn Pellets', 10200, 8),
 (1104, 6, '30D', 'Last 30 days annualized', 1104, 1), (1105, 6, '90D', 'Last 90 days annualized', 1105, 2),
 (1106, 6, '12M', 'Last 12 months', 1106, 3),
 (401, 10, 'DNOT', 'Disconnect Notice', 401, 3),
 (1107, 14, 'HOME', 'Home', 1107, 1), (1108, 14, 'CELL', 'Cell', 1108, 2), (1109, 14, 'WORK', 'Work', 1109, 3),
 (400, 16, 'RV', 'Camper/RV', 400, 4),
 (1110, 21, 'ELD', 'Elderly member (60 or older)', 1110, 1), (1111, 21, 'DIS', 'Disabled member', 1111, 2),
 (1112, 21, 'YC', 'Child under 6', 1112, 3),
 (366, 29, 'HOLD', 'On Hold', 366, 6),
 (173, 30, 'SELF', 'Self Pay', 173, 3),
 (164, 31, 'POV', 'Poverty Points', 164, 1), (167, 31, 'HOUS', 'Housing Status', 167, 2), (169, 31, 'FUEL', 'Fuel Source', 169, 3),
 (312, 31, 'INC', 'Income Status', 312, 4), (314, 31, 'DWEL', 'Dwelling', 314, 5), (315, 31, 'RISK', 'At Risk', 315, 6),
 (1113, 32, '1', 'File Header', 1113, 1), (1114, 32, '2', 'Batch Header', 1114, 2), (1115, 32, '3', 'Payment Detail', 1115, 3),
 (1116, 32, '4', 'Batch Footer', 1116, 4), (1117, 32, '5', 'File Footer', 1117, 5),
 (1118, 33, 'HSE', 'House', 1118, 1), (1119, 33, 'APT', 'Apartment', 1119, 2), (1120, 33, 'MH', 'Mobile Home', 1120, 3),
 (1121, 33, 'OTH', 'Other', 1121, 4),
 (1122, 34, 'OWN', 'Owns home', 1122, 1), (1123, 34, 'RENT', 'Rents', 1123, 2),
 (1124, 34, 'FAM', 'Lives with family or friends', 1124, 3),
 (192, 35, 'DEN', 'Denied', 192, 2), (194, 35, 'INC', 'Incomplete', 194, 3), (200, 35, 'NA', 'Not Applying For', 200, 4),
 (196, 36, 'DEN', 'Denied', 196, 2), (198, 36, 'INC', 'Incomplete', 198, 3), (201, 36, 'NA', 'Not Applying For', 201, 4),
 (1125, 37, 'MCD', 'Medicaid', 1125, 1), (1126, 37, 'MCR', 'Medicare', 1126, 2), (1127, 37, 'PRIV', 'Private insurance', 1127, 3),
 (1128, 37, 'NONE', 'No insurance', 1128, 4),
 (1129, 38, 'NONE', 'No diploma', 1129, 1), (380, 38, 'GED', 'GED', 380, 2), (381, 38, 'HS', 'High School Graduate', 381, 3),
 (382, 38, 'ASSOC', 'Associate Degree', 382, 4),
 (1130, 39, 'PERM', 'Permanent residence', 1130, 1), (1131, 39, 'TEMP', 'Temporary residence', 1131, 2),
 (1132, 39, 'HMLS', 'Homeless', 1132, 3),
 (228, 40, 'FT', 'Full-time', 228, 1), (229, 40, 'PT', 'Part-time', 229, 2),
 (231, 41, 'APP', 'Approved', 231, 1), (1133, 41, 'DEN', 'Denied', 1133, 2), (233, 41, 'NA', 'Not Applying For', 233, 3),
 (1134, 42, 'TWP', 'Township Trustee', 1134, 1), (1135, 42, 'CHUR', 'Church', 1135, 2), (1136, 42, 'PANT', 'Food Pantry', 1136, 3),
 (1137, 42, 'OTH', 'Other agency', 1137, 4),
 (308, 43, 'E', 'Native American', 308, 2),
 (1138, 45, 'ENG', 'English', 1138, 1), (1139, 45, 'SPA', 'Spanish', 1139, 2), (1140, 45, 'OTH', 'Other', 1140, 3),
 (1141, 51, 'CAC', 'Central Air', 1141, 1), (1142, 51, 'WIN', 'Window Unit', 1142, 2), (1143, 51, 'FAN', 'Fans', 1143, 3),
 (1144, 51, 'NONE', 'None', 1144, 4),
 (1145, 52, 'INC', 'Over income', 1145, 1), (1146, 52, 'DOC', 'Missing documentation', 1146, 2),
 (1147, 52, 'DUP', 'Duplicate claim', 1147, 3), (1148, 52, 'ACCT', 'Account not in the client''s name', 1148, 4);
INSERT INTO CodeCategories VALUES (2, 'Denial'), (6, 'How Calculated'), (14, 'Phone Types'), (21, 'PSI'),
 (31, 'Matrix Categories'), (32, 'Vendor EDI Record Types'), (33, 'Central Intake Dwelling'), (34, 'Central Intake Ownership'),
 (37, 'Insurance Types'), (38, 'Education'), (39, 'Residency Types'), (40, 'Employment Types'), (41, 'Local Fund Status'),
 (42, 'Referral Options'), (45, 'Languages'), (51, 'Cooling Sources'), (52, 'Denial Reasons');

-- ===== The sample members are people as saving a member makes them (ApplicationMembers_cod): the
-- members of one SSN and name are one person, keyed by the first of them (client search).
UPDATE ApplicationMembers SET PersonKey = (SELECT MIN(p.AppMemberKey) FROM ApplicationMembers p
    WHERE (p.SSN, p.FirstName, p.LastName) = (ApplicationMembers.SSN, ApplicationMembers.FirstName, ApplicationMembers.LastName)) WHERE PersonKey IS NULL;

-- ===== The program year of the day the database is made (a program year runs from October 1 to
-- September 30: the year of the day three months on), when it comes after 2026, with what a new
-- application of that year reads as 2026 has it: the fund programs' budgets of the year (and
-- their county budgets) on agency fund programs of the year (each year keeps its own DMS line
-- items), the benefit and fuel matrices and the master funding program with its award. The
-- poverty guidelines of 2025 hold on. So "Current Year" searches and intake work on any day.
CREATE TEMP TABLE NewProgramYear AS
    SELECT CAST(strftime('%Y', 'now', 'localtime', '+3 months') AS INT) AS ProgramYear;
DELETE FROM NewProgramYear WHERE ProgramYear <= 2026;
INSERT INTO ProgramYears SELECT ProgramYear, (ProgramYear - 1) || '-10-01 00:00:00', ProgramYear || '-09-30 00:00:00'
    FROM NewProgramYear;
INSERT INTO EAPAFPFiscal (EAPAFPKey, EAPFPKey, ProgramYear, EAPVendorKey, dteStart, dteEnd, TANFBudget, NonTANFBudget,
    MaxBenefitAmount, IsElectric, IsHeating, IsActive)
    SELECT f.EAPAFPKey, f.EAPFPKey, n.ProgramYear, f.EAPVendorKey, y.StartDate, y.EndDate, f.TANFBudget, f.NonTANFBudget,
        f.MaxBenefitAmount, f.IsElectric, f.IsHeating, f.IsActive
    FROM EAPAFPFiscal f, NewProgramYear n JOIN ProgramYears y ON y.ProgramYear = n.ProgramYear WHERE f.ProgramYear = 2026;
INSERT INTO EAPAFPFiscalCountyBudget (EAPAFPFiscalKey, CountyKey, TANFBudget, NonTANFBudget)
    SELECT nf.EAPAFPFiscalKey, b.CountyKey, b.TANFBudget, b.NonTANFBudget
    FROM EAPAFPFiscalCountyBudget b JOIN EAPAFPFiscal f ON f.EAPAFPFiscalKey = b.EAPAFPFiscalKey
    JOIN EAPAFPFiscal nf ON nf.EAPAFPKey = f.EAPAFPKey AND nf.EAPFPKey = f.EAPFPKey
    JOIN NewProgramYear n ON n.ProgramYear = nf.ProgramYear WHERE f.ProgramYear = 2026;
INSERT INTO EAPAgencyFundPrograms (AgencyKey, EAPFPKey, dteStart, dteEnd, IsActive, ProgramLineItemKey, PI_ProgramLineItemKey)
    SELECT a.AgencyKey, a.EAPFPKey, y.StartDate, y.EndDate, a.IsActive, a.ProgramLineItemKey, a.PI_ProgramLineItemKey
    FROM EAPAgencyFundPrograms a, NewProgramYear n JOIN ProgramYears y ON y.ProgramYear = n.ProgramYear WHERE a.dteEnd = '2026-09-30 00:00:00';
UPDATE EAPAFPFiscal SET EAPAFPKey = (SELECT n.EAPAFPKey FROM EAPAgencyFundPrograms a JOIN EAPAgencyFundPrograms n ON n.AgencyKey = a.AgencyKey
    AND n.EAPFPKey = a.EAPFPKey AND n.dteStart = EAPAFPFiscal.dteStart WHERE a.EAPAFPKey = EAPAFPFiscal.EAPAFPKey)
    WHERE ProgramYear IN (SELECT ProgramYear FROM NewProgramYear);
INSERT INTO EAPMatrix (EAPProgramYear, MatrixInternalId, MatrixCategoryDesc, Factors, Sequence, PointValue, PointAward,
    AmountPer, BenefitAmount)
    SELECT n.ProgramYear, MatrixInternalId, MatrixCategoryDesc, Factors, Sequence, PointValue, PointAward, AmountPer,
        BenefitAmount FROM EAPMatrix, NewProgramYear n WHERE EAPProgramYear = 2026;
INSERT INTO EAPFuelMatrix (EAPProgramYear, HeatFuelCK, FuelDesc, MinimumMembers, MaximumMembers, MinimumIncome,
    MaximumIncome, BenefitAmount)
    SELECT n.ProgramYear, HeatFuelCK, FuelDesc, MinimumMembers, MaximumMembers, MinimumIncome, MaximumIncome, BenefitAmount
    FROM EAPFuelMatrix, NewProgramYear n WHERE EAPProgramYear = 2026;
INSERT INTO MasterFundingPrograms (ProgramName, ProgramYear, ADMS_DevelopmentProgramKey)
    SELECT 'LIHEAP ' || n.ProgramYear, n.ProgramYear, ADMS_DevelopmentProgramKey FROM MasterFundingPrograms, NewProgramYear n
    WHERE MasterFundingPrograms.ProgramYear = 2026;
INSERT INTO MasterFundingProgramPIAwards
    SELECT m.MasterFundingProgramKey, pi.ADMS_PI_DevelopmentProgramKey
    FROM MasterFundingPrograms m JOIN NewProgramYear n ON n.ProgramYear = m.ProgramYear,
        MasterFundingProgramPIAwards pi JOIN MasterFundingPrograms o ON o.MasterFundingProgramKey = pi.MasterFundingProgramKey
    WHERE o.ProgramYear = 2026;
DROP TABLE NewProgramYear;

-- ===== The audit trails of claims and matrix scores =====================================
-- As SQL Server's triggers, after the sample rows (which carry their own audit rows): a claim added,
-- changed (amount or status) or deleted, and a change of an application's matrix points, adder or
-- regular benefit (a new application's first), each with the time and the user the server's
-- connection names in APP_NAME() ('RIAA~<UserKey>', 009 Base). The procedures save a stored row with
-- INSERT OR REPLACE, which fires no UPDATE or DELETE trigger: the INSERT triggers run BEFORE, still
-- seeing the stored row, and a new row's key is the one SQLite gives (one past the largest).
CREATE TRIGGER ApplicationClaims_AuditInsert BEFORE INSERT ON ApplicationClaims
WHEN NOT EXISTS (SELECT 1 FROM ApplicationClaims WHERE ClaimKey = NEW.ClaimKey
    AND ClaimAmount IS NEW.ClaimAmount AND ClaimStatusCK IS NEW.ClaimStatusCK)
BEGIN
    INSERT INTO ApplicationClaimsAudit (ClaimKey, ApplicationKey, UserKey, dteAudit, AuditAction, ClaimAmount, ClaimStatusCK)
    SELECT CASE WHEN NEW.ClaimKey > 0 THEN NEW.ClaimKey ELSE (SELECT COALESCE(MAX(ClaimKey), 0) + 1 FROM ApplicationClaims) END,
        NEW.ApplicationKey, NULLIF(CAST(substr(APP_NAME(), instr(APP_NAME(), '~') + 1) AS INT), 0), datetime('now', 'localtime'),
        CASE WHEN EXISTS (SELECT 1 FROM ApplicationClaims WHERE ClaimKey = NEW.ClaimKey) THEN 'Changed' ELSE 'Added' END,
        NEW.ClaimAmount, NEW.ClaimStatusCK;
END;
CREATE TRIGGER ApplicationClaims_AuditUpdate AFTER UPDATE OF ClaimAmount, ClaimStatusCK ON ApplicationClaims
WHEN OLD.ClaimAmount IS NOT NEW.ClaimAmount OR OLD.ClaimStatusCK IS NOT NEW.ClaimStatusCK
BEGIN
    INSERT INTO ApplicationClaimsAudit (ClaimKey, ApplicationKey, UserKey, dteAudit, AuditAction, ClaimAmount, ClaimStatusCK)
    VALUES (NEW.ClaimKey, NEW.ApplicationKey, NULLIF(CAST(substr(APP_NAME(), instr(APP_NAME(), '~') + 1) AS INT), 0),
        datetime('now', 'localtime'), 'Changed', NEW.ClaimAmount, NEW.ClaimStatusCK);
END;
CREATE TRIGGER ApplicationClaims_AuditDelete AFTER DELETE ON ApplicationClaims
BEGIN
    INSERT INTO ApplicationClaimsAudit (ClaimKey, ApplicationKey, UserKey, dteAudit, AuditAction, ClaimAmount, ClaimStatusCK)
    VALUES (OLD.ClaimKey, OLD.ApplicationKey, NULLIF(CAST(substr(APP_NAME(), instr(APP_NAME(), '~') + 1) AS INT), 0),
        datetime('now', 'localtime'), 'Deleted', OLD.ClaimAmount, OLD.ClaimStatusCK);
END;
CREATE TRIGGER Application_AuditMatrix BEFORE INSERT ON Application
WHEN NOT EXISTS (SELECT 1 FROM Application WHERE ApplicationKey = NEW.ApplicationKey
    AND MatrixPoints IS NEW.MatrixPoints AND MatrixAdder IS NEW.MatrixAdder AND BenefitRegular IS NEW.BenefitRegular)
BEGIN
    INSERT INTO ApplicationMatrixAudit (ApplicationKey, UserKey, dteAudit, MatrixPoints, MatrixAdder, BenefitRegular)
    SELECT CASE WHEN NEW.ApplicationKey > 0 THEN NEW.ApplicationKey ELSE (SELECT COALESCE(MAX(ApplicationKey), 0) + 1 FROM Application) END,
        NULLIF(CAST(substr(APP_NAME(), instr(APP_NAME(), '~') + 1) AS INT), 0), datetime('now', 'localtime'),
        NEW.MatrixPoints, NEW.MatrixAdder, NEW.BenefitRegular;
END;
