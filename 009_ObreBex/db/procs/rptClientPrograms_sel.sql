-- The fund programs each of the agency's applicants received claims from in a date range.
SELECT r.HOHName, r.Address1, r.ZipCode, f.FundName, COUNT(*) AS ClaimCount, SUM(c.ClaimAmount) AS ClaimAmount
FROM ApplicationClaims c
JOIN rptApplicants r ON r.ApplicationKey = c.ApplicationKey
LEFT JOIN EAPFundPrograms f ON f.EAPFPKey = c.EAPFPKey
WHERE (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND (@StartDate IS NULL OR date(c.dteClaim) >= date(@StartDate)) AND (@EndDate IS NULL OR date(c.dteClaim) <= date(@EndDate))
GROUP BY r.ApplicationKey, c.EAPFPKey
ORDER BY r.HOHName, f.FundName;
