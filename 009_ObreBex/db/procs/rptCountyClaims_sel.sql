-- The claims of the agencies listed in a date range and program year, per agency and county.
SELECT r.AgencyName, r.CountyName, COUNT(DISTINCT r.ApplicationKey) AS Households, COUNT(*) AS ClaimCount, SUM(c.ClaimAmount) AS ClaimAmount
FROM ApplicationClaims c
JOIN rptApplicants r ON r.ApplicationKey = c.ApplicationKey
WHERE (@AgencyKeys IS NULL OR instr(',' || @AgencyKeys || ',', ',' || r.AgencyKey || ',') > 0) AND (COALESCE(@ProgramYear, 0) <= 0 OR r.ProgramYear = @ProgramYear) AND (@StartDate IS NULL OR date(c.dteClaim) >= date(@StartDate)) AND (@EndDate IS NULL OR date(c.dteClaim) <= date(@EndDate))
GROUP BY r.AgencyKey, r.CountyKey
ORDER BY r.AgencyName, r.CountyName;
