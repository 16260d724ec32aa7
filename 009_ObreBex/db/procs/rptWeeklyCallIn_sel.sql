-- The agency's applications of a week (date range) and program year per location: taken, approved,
-- denied, pending, and the benefits awarded.
SELECT r.LocationDesc, COUNT(*) AS ApplicationsTaken,
    SUM(CASE WHEN s.CodeName = 'APP' THEN 1 ELSE 0 END) AS Approved,
    SUM(CASE WHEN s.CodeName = 'DEN' THEN 1 ELSE 0 END) AS Denied,
    SUM(CASE WHEN s.CodeName IN ('APP', 'DEN') THEN 0 ELSE 1 END) AS Pending,
    SUM(r.BenefitRegular + COALESCE(r.BenefitCrisis, 0)) AS BenefitAmount
FROM rptApplicants r
LEFT JOIN Codes s ON s.CodeKey = r.EAPApplicationStatus
WHERE (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND (COALESCE(@ProgramYear, 0) <= 0 OR r.ProgramYear = @ProgramYear) AND (@StartDate IS NULL OR date(r.ApplicationDate) >= date(@StartDate)) AND (@EndDate IS NULL OR date(r.ApplicationDate) <= date(@EndDate))
GROUP BY r.LocationKey
ORDER BY r.LocationDesc;
