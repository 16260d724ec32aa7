-- The agency's homeowners of a program year with claims of the fund programs listed.
SELECT r.HOHName, r.Address1, r.City, r.ZipCode, r.LocationDesc, group_concat(DISTINCT f.FundName) AS FundingSources,
    SUM(c.ClaimAmount) AS ClaimAmount
FROM rptApplicants r
JOIN ApplicationClaims c ON c.ApplicationKey = r.ApplicationKey
LEFT JOIN EAPFundPrograms f ON f.EAPFPKey = c.EAPFPKey
WHERE (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND (COALESCE(@ProgramYear, 0) <= 0 OR r.ProgramYear = @ProgramYear) AND r.OwnershipCK IN (SELECT CodeKey FROM Codes WHERE CategoryKey = 17 AND CodeName = 'OWN')
  AND (@EAPFPKeys IS NULL OR instr(',' || @EAPFPKeys || ',', ',' || c.EAPFPKey || ',') > 0)
GROUP BY r.ApplicationKey
ORDER BY r.HOHName;
