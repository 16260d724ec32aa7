-- The claim types each fund program pays (state-wide ones and, for an agency, its own).
SELECT f.EFPCTKey, f.EAPFPKey, p.AgencyKey, f.ClaimTypeCK, c.CodeName, f.IsActive
FROM FundClaimTypes f
JOIN EAPFundPrograms p ON p.EAPFPKey = f.EAPFPKey
LEFT JOIN Codes c ON c.CodeKey = f.ClaimTypeCK
WHERE (@AgencyKey <= 0 OR p.AgencyKey IN (0, @AgencyKey))
  AND (COALESCE(@EFPCTKey, 0) = 0 OR f.EFPCTKey = @EFPCTKey)
  AND (COALESCE(@EAPFPKey, 0) = 0 OR f.EAPFPKey = @EAPFPKey)
  AND (@JustActive = 0 OR f.IsActive = 1)
  AND (@JustAgency = 0 OR p.AgencyKey = @AgencyKey);
