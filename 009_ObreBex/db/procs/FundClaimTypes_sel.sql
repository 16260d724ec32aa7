-- The claim types each fund program pays (state-wide ones and, for an agency, its own), with
-- their description and the agency's notification setting (the batch claims screen lists them by the
-- description and enables its alerts by the setting).
SELECT f.EFPCTKey, f.EAPFPKey, p.AgencyKey, f.ClaimTypeCK, c.CodeName, c.CodeDescription AS ClaimTypeDesc, f.IsActive, a.EnableNotifications
FROM FundClaimTypes f
JOIN EAPFundPrograms p ON p.EAPFPKey = f.EAPFPKey
LEFT JOIN Codes c ON c.CodeKey = f.ClaimTypeCK
LEFT JOIN Agency a ON a.AgencyKey = @AgencyKey
WHERE (@AgencyKey <= 0 OR p.AgencyKey IN (0, @AgencyKey))
  AND (COALESCE(@EFPCTKey, 0) = 0 OR f.EFPCTKey = @EFPCTKey)
  AND (COALESCE(@EAPFPKey, 0) = 0 OR f.EAPFPKey = @EAPFPKey)
  AND (@JustActive = 0 OR f.IsActive = 1)
  AND (@JustAgency = 0 OR p.AgencyKey = @AgencyKey);
