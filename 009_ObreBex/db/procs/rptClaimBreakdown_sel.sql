-- The agency's claims in a date range, counted and summed per fund program and claim type.
SELECT f.FundName, t.CodeDescription AS ClaimType, COUNT(*) AS ClaimCount, SUM(c.ClaimAmount) AS ClaimAmount
FROM ApplicationClaims c
JOIN Application r ON r.ApplicationKey = c.ApplicationKey
LEFT JOIN EAPFundPrograms f ON f.EAPFPKey = c.EAPFPKey
LEFT JOIN Codes t ON t.CodeKey = c.ClaimTypeCK
WHERE (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND (@StartDate IS NULL OR date(c.dteClaim) >= date(@StartDate)) AND (@EndDate IS NULL OR date(c.dteClaim) <= date(@EndDate))
GROUP BY c.EAPFPKey, c.ClaimTypeCK
ORDER BY f.FundName, t.CodeDescription;
