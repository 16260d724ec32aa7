-- Adds a claim type of an agency: a new claim-type code (category 1) named @CodeName when
-- @ClaimTypeCK is 0, linked to the agency (through fund program @EAPFPKey when given); the new
-- code and agency claim type keys come back in @ClaimTypeCK and @AgencyClaimTypeKey.
INSERT INTO Codes (CategoryKey, CodeName, CodeDescription, ListOrder) SELECT 1, @CodeName, @CodeName,
    (SELECT COALESCE(MAX(ListOrder), 0) + 1 FROM Codes WHERE CategoryKey = 1)
WHERE COALESCE(@ClaimTypeCK, 0) = 0;
SELECT last_insert_rowid() AS "@ClaimTypeCK" WHERE changes() = 1;
INSERT INTO FundClaimTypes (EAPFPKey, ClaimTypeCK, IsActive) SELECT @EAPFPKey, @ClaimTypeCK, 1
WHERE NOT EXISTS (SELECT 1 FROM FundClaimTypes WHERE EAPFPKey IS @EAPFPKey AND ClaimTypeCK = @ClaimTypeCK);
INSERT INTO AgencyClaimTypes (AgencyKey, EFPCTKey, IsActive)
SELECT @AgencyKey, EFPCTKey, COALESCE(@IsActive, 1) FROM FundClaimTypes WHERE EAPFPKey IS @EAPFPKey AND ClaimTypeCK = @ClaimTypeCK
  AND NOT EXISTS (SELECT 1 FROM AgencyClaimTypes a WHERE a.AgencyKey = @AgencyKey AND a.EFPCTKey = FundClaimTypes.EFPCTKey);
SELECT a.AgencyClaimTypeKey AS "@AgencyClaimTypeKey" FROM AgencyClaimTypes a JOIN FundClaimTypes f ON f.EFPCTKey = a.EFPCTKey
WHERE a.AgencyKey = @AgencyKey AND f.EAPFPKey IS @EAPFPKey AND f.ClaimTypeCK = @ClaimTypeCK;
