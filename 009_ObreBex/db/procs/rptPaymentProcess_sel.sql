-- Per fund program of an agency's program year: the claims made, sent on transmittals and paid.
SELECT f.FundName, COUNT(*) AS ClaimCount, SUM(c.ClaimAmount) AS ClaimAmount,
    SUM(CASE WHEN c.TransmittalKey IS NULL THEN 0 ELSE 1 END) AS TransmittedCount,
    SUM(CASE WHEN c.TransmittalKey IS NULL THEN 0 ELSE c.ClaimAmount END) AS TransmittedAmount,
    SUM(CASE WHEN c.dtePaid IS NULL THEN 0 ELSE 1 END) AS PaidCount,
    SUM(CASE WHEN c.dtePaid IS NULL THEN 0 ELSE c.ClaimAmount END) AS PaidAmount
FROM ApplicationClaims c
JOIN rptApplicants r ON r.ApplicationKey = c.ApplicationKey
LEFT JOIN EAPFundPrograms f ON f.EAPFPKey = c.EAPFPKey
WHERE (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND (COALESCE(@ProgramYear, 0) <= 0 OR r.ProgramYear = @ProgramYear)
GROUP BY c.EAPFPKey
ORDER BY f.FundName;
