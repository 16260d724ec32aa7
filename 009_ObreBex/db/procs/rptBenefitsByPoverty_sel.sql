-- The agency's households with claims of a fund program in a date range whose income is at or below
-- @PovertyPercentage percent of the poverty guideline in effect when they applied.
WITH hh AS (
  SELECT r.ApplicationKey, r.HOHName, r.Address1, r.ZipCode, r.HouseholdSize, r.HouseholdIncome,
    (SELECT p.Amount + p.PerPerson * (r.HouseholdSize - 1) FROM EAPPoverty p
     WHERE date(p.dteEffective) <= date(r.ApplicationDate) ORDER BY p.dteEffective DESC LIMIT 1) AS PovertyGuideline,
    SUM(c.ClaimAmount) AS BenefitAmount
  FROM ApplicationClaims c
  JOIN rptApplicants r ON r.ApplicationKey = c.ApplicationKey
  WHERE (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND c.EAPFPKey = @EAPFPKey AND (@StartDate IS NULL OR date(c.dteClaim) >= date(@StartDate)) AND (@EndDate IS NULL OR date(c.dteClaim) <= date(@EndDate))
  GROUP BY r.ApplicationKey)
SELECT HOHName, Address1, ZipCode, HouseholdSize, HouseholdIncome, PovertyGuideline,
    ROUND(100.0 * HouseholdIncome / PovertyGuideline, 1) AS PovertyPercent, BenefitAmount
FROM hh
WHERE PovertyGuideline > 0 AND 100.0 * HouseholdIncome / PovertyGuideline <= @PovertyPercentage
ORDER BY HOHName;
