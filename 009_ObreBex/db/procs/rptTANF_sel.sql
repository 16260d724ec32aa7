-- The agency's TANF households (a member with TANF income) given winter claims (electric, heating
-- fuel, disconnect) or, with @Summer, summer claims (fans, air conditioners, summer fill, cooling
-- electric) in a date range.
SELECT r.HOHName, r.Address1, r.City, r.ZipCode, r.HouseholdSize, t.CodeDescription AS ClaimType, c.dteClaim, c.ClaimAmount
FROM ApplicationClaims c
JOIN rptApplicants r ON r.ApplicationKey = c.ApplicationKey
JOIN Codes t ON t.CodeKey = c.ClaimTypeCK
WHERE (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND (@StartDate IS NULL OR date(c.dteClaim) >= date(@StartDate)) AND (@EndDate IS NULL OR date(c.dteClaim) <= date(@EndDate))
  AND ((@Summer = 1 AND t.CodeName IN ('FAN', 'AC', 'SF', 'CEL')) OR (COALESCE(@Summer, 0) = 0 AND t.CodeName IN ('ELC', 'HF', 'DIS')))
  AND EXISTS (SELECT 1 FROM ApplicationMemberIncomeTypes i JOIN Codes x ON x.CodeKey = i.IncomeTypeCK
              WHERE i.ApplicationKey = r.ApplicationKey AND x.CodeName = 'TANF')
ORDER BY r.HOHName, c.dteClaim;
