-- The agency's applications of a week (date range) and program year per intake worker: taken,
-- approved, and the claims made on them.
SELECT u.FirstName || ' ' || u.LastName AS UserName, COUNT(*) AS ApplicationsTaken,
    SUM(CASE WHEN s.CodeName = 'APP' THEN 1 ELSE 0 END) AS Approved,
    SUM((SELECT COUNT(*) FROM ApplicationClaims c WHERE c.ApplicationKey = r.ApplicationKey)) AS ClaimCount,
    SUM((SELECT COALESCE(SUM(c.ClaimAmount), 0) FROM ApplicationClaims c WHERE c.ApplicationKey = r.ApplicationKey)) AS ClaimAmount
FROM rptApplicants r
LEFT JOIN Codes s ON s.CodeKey = r.EAPApplicationStatus
LEFT JOIN Users u ON u.UserKey = r.UserKey
WHERE (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND (COALESCE(@ProgramYear, 0) <= 0 OR r.ProgramYear = @ProgramYear) AND (@StartDate IS NULL OR date(r.ApplicationDate) >= date(@StartDate)) AND (@EndDate IS NULL OR date(r.ApplicationDate) <= date(@EndDate))
GROUP BY r.UserKey
ORDER BY UserName;
