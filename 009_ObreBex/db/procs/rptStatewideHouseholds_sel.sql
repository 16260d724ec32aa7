-- Households served per agency (every agency when the one given is the state agency): households
-- and persons with claims of the fund programs listed in a date range and program year, and the
-- amount claimed.
SELECT r.AgencyName, COUNT(DISTINCT r.ApplicationKey) AS Households,
    (SELECT COUNT(*) FROM ApplicationMembers m WHERE m.ApplicationKey IN (
        SELECT c2.ApplicationKey FROM ApplicationClaims c2 JOIN Application a2 ON a2.ApplicationKey = c2.ApplicationKey
        WHERE a2.AgencyKey = r.AgencyKey AND (COALESCE(@ProgramYear, 0) <= 0 OR a2.ProgramYear = @ProgramYear)
          AND (@EAPFPKeys IS NULL OR instr(',' || @EAPFPKeys || ',', ',' || c2.EAPFPKey || ',') > 0)
          AND (@StartDate IS NULL OR date(c2.dteClaim) >= date(@StartDate)) AND (@EndDate IS NULL OR date(c2.dteClaim) <= date(@EndDate)))) AS Persons,
    SUM(c.ClaimAmount) AS ClaimAmount
FROM ApplicationClaims c
JOIN rptApplicants r ON r.ApplicationKey = c.ApplicationKey
WHERE (r.AgencyKey = @AgencyKey OR EXISTS (SELECT 1 FROM Agency s WHERE s.AgencyKey = @AgencyKey AND s.IsState = 1))
  AND (COALESCE(@ProgramYear, 0) <= 0 OR r.ProgramYear = @ProgramYear) AND (@StartDate IS NULL OR date(c.dteClaim) >= date(@StartDate)) AND (@EndDate IS NULL OR date(c.dteClaim) <= date(@EndDate))
  AND (@EAPFPKeys IS NULL OR instr(',' || @EAPFPKeys || ',', ',' || c.EAPFPKey || ',') > 0)
GROUP BY r.AgencyKey
ORDER BY r.AgencyName;
