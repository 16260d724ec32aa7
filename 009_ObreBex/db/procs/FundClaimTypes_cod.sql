-- The claim types (comma-separated codes @ClaimTypeCKs) an agency's fund program @EAPFPKey pays:
-- the listed ones active for the program and the agency, the agency's others of that program
-- inactive.
INSERT INTO FundClaimTypes (EAPFPKey, ClaimTypeCK, IsActive)
SELECT @EAPFPKey, c.CodeKey, 1 FROM Codes c
WHERE c.CategoryKey = 1 AND (',' || @ClaimTypeCKs || ',') LIKE ('%,' || c.CodeKey || ',%')
  AND NOT EXISTS (SELECT 1 FROM FundClaimTypes f WHERE f.EAPFPKey = @EAPFPKey AND f.ClaimTypeCK = c.CodeKey);
INSERT INTO AgencyClaimTypes (AgencyKey, EFPCTKey, IsActive)
SELECT @AgencyKey, f.EFPCTKey, 1 FROM FundClaimTypes f
WHERE f.EAPFPKey = @EAPFPKey AND (',' || @ClaimTypeCKs || ',') LIKE ('%,' || f.ClaimTypeCK || ',%')
  AND NOT EXISTS (SELECT 1 FROM AgencyClaimTypes a WHERE a.AgencyKey = @AgencyKey AND a.EFPCTKey = f.EFPCTKey);
UPDATE AgencyClaimTypes SET IsActive = CASE WHEN (',' || COALESCE(@ClaimTypeCKs, '') || ',') LIKE
    ('%,' || (SELECT f.ClaimTypeCK FROM FundClaimTypes f WHERE f.EFPCTKey = AgencyClaimTypes.EFPCTKey) || ',%') THEN 1 ELSE 0 END
WHERE AgencyKey = @AgencyKey AND EFPCTKey IN (SELECT EFPCTKey FROM FundClaimTypes WHERE EAPFPKey = @EAPFPKey);
UPDATE FundClaimTypes SET IsActive = CASE WHEN (',' || COALESCE(@ClaimTypeCKs, '') || ',') LIKE ('%,' || ClaimTypeCK || ',%') THEN 1 ELSE 0 END
WHERE EAPFPKey = @EAPFPKey AND EFPCTKey IN (SELECT EFPCTKey FROM AgencyClaimTypes WHERE AgencyKey = @AgencyKey);
