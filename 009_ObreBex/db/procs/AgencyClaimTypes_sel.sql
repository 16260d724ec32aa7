-- The claim types an agency uses, one row each (the claim type screen keys its list on
-- ClaimTypeCK), with the agency claim type key of its first link to a fund program.
SELECT MIN(a.AgencyClaimTypeKey) AS AgencyClaimTypeKey, a.AgencyKey, f.ClaimTypeCK, c.CodeName, a.IsActive
FROM AgencyClaimTypes a
JOIN FundClaimTypes f ON f.EFPCTKey = a.EFPCTKey
LEFT JOIN EAPFundPrograms p ON p.EAPFPKey = f.EAPFPKey
LEFT JOIN Codes c ON c.CodeKey = f.ClaimTypeCK
WHERE (@AgencyKey <= 0 OR a.AgencyKey = @AgencyKey)
  AND (COALESCE(@EFPCTKey, 0) = 0 OR a.EFPCTKey = @EFPCTKey)
  AND (COALESCE(@EAPFPKey, 0) = 0 OR f.EAPFPKey = @EAPFPKey)
  AND (@JustActive = 0 OR a.IsActive = 1)
  AND (@JustAgency = 0 OR p.AgencyKey = @AgencyKey)
GROUP BY a.AgencyKey, f.ClaimTypeCK, c.CodeName
ORDER BY c.CodeName;
