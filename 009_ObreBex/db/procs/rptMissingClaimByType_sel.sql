-- The agency's applications of a program year with a claim of one fund program (of one claim type,
-- -1 or 0: any) and none of another, by ownership and subsidy (-1: either).
SELECT r.HOHName, r.Address1, r.City, r.ZipCode, r.LocationDesc, r.ApplicationDate, f.FundName, t.CodeDescription AS ClaimType,
    c.dteClaim, c.ClaimAmount
FROM ApplicationClaims c
JOIN rptApplicants r ON r.ApplicationKey = c.ApplicationKey
LEFT JOIN EAPFundPrograms f ON f.EAPFPKey = c.EAPFPKey
LEFT JOIN Codes t ON t.CodeKey = c.ClaimTypeCK
WHERE r.AgencyKey = @AgencyKey AND (COALESCE(@ProgramYear, 0) <= 0 OR r.ProgramYear = @ProgramYear) AND c.EAPFPKey = @EAPFPKey
  AND (COALESCE(@ClaimTypeCK, 0) <= 0 OR c.ClaimTypeCK = @ClaimTypeCK)
  AND (COALESCE(@OwnershipCK, -1) < 0 OR r.OwnershipCK = @OwnershipCK)
  AND (COALESCE(@Subsidized, -1) < 0 OR COALESCE(r.Subsidized, 0) = @Subsidized)
  AND NOT EXISTS (SELECT 1 FROM ApplicationClaims m WHERE m.ApplicationKey = r.ApplicationKey AND m.EAPFPKey = @MissingEAPFPKey)
ORDER BY r.HOHName;
