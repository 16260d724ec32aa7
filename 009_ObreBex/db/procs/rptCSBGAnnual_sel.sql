-- The CSBG annual counts of an agency's households taken in a date range and program year (with
-- @EAPOnly, those with an EAP application only) and of their members: by gender, age, race and
-- household size.
WITH hh AS (
  SELECT r.* FROM rptApplicants r WHERE (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND (COALESCE(@ProgramYear, 0) <= 0 OR r.ProgramYear = @ProgramYear) AND (@StartDate IS NULL OR date(r.ApplicationDate) >= date(@StartDate)) AND (@EndDate IS NULL OR date(r.ApplicationDate) <= date(@EndDate)) AND (COALESCE(@EAPOnly, 0) = 0 OR r.HasEAPApp = 1)),
persons AS (
  SELECT m.*, (julianday('now') - julianday(m.DOB)) / 365.25 AS Age FROM ApplicationMembers m JOIN hh ON hh.ApplicationKey = m.ApplicationKey)
SELECT 'Households' AS Category, 'Total' AS Description, COUNT(*) AS Total FROM hh
UNION ALL SELECT 'Persons', 'Total', COUNT(*) FROM persons
UNION ALL SELECT 'Gender', CASE Gender WHEN 'F' THEN 'Female' WHEN 'M' THEN 'Male' ELSE 'Unknown' END, COUNT(*) FROM persons GROUP BY 2
UNION ALL SELECT 'Age', CASE WHEN Age < 6 THEN '0-5' WHEN Age < 18 THEN '6-17' WHEN Age < 60 THEN '18-59' ELSE '60 and over' END, COUNT(*) FROM persons GROUP BY 2
UNION ALL SELECT 'Race', COALESCE((SELECT CodeDescription FROM Codes WHERE CodeKey = persons.Race2CK), 'Unknown'), COUNT(*) FROM persons GROUP BY 2
UNION ALL SELECT 'Household size', CAST(HouseholdSize AS TEXT) || ' person(s)', COUNT(*) FROM hh GROUP BY 2;
