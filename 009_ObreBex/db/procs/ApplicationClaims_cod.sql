-- Saves one claim of an application.
-- A new row (key not above 0) is added and its key sent back in @ClaimKey; a stored row is replaced,
-- keeping the transmittal and the batch of claims the server gave it (the posted copy may predate them).
INSERT OR REPLACE INTO ApplicationClaims (ClaimKey, ApplicationKey, LocationKey, EAPVendorKey, EAPFPKey, ClaimTypeCK, ClaimStatusCK, UserKey, BillToName, BillToAppMemberKey, BillToFirstName, BillToLastName, IsLandLord, IsPOA, IsThirdParty, AccountNmbr, PremiseCode, dteClaim, ClaimAmount, TaxAmount, HasTaxAmount, UnitCount, TransmittalKey, dtePaid, dteFiscal, EVClaimDenialKey, HVClaimDenialKey, UniqueKey, BatchClaimKey)
VALUES (CASE WHEN @ClaimKey > 0 THEN @ClaimKey END, @ApplicationKey, @LocationKey, @EAPVendorKey, @EAPFPKey, @ClaimTypeCK, @ClaimStatusCK, @UserKey, @BillToName, @BillToAppMemberKey, @BillToFirstName, @BillToLastName, @IsLandLord, @IsPOA, @IsThirdParty, @AccountNmbr, @PremiseCode, @dteClaim, @ClaimAmount, @TaxAmount, @HasTaxAmount, @UnitCount,
    CASE WHEN @ClaimKey > 0 THEN (SELECT TransmittalKey FROM ApplicationClaims WHERE ClaimKey = @ClaimKey) ELSE @TransmittalKey END, @dtePaid, @dteFiscal, @EVClaimDenialKey, @HVClaimDenialKey, @UniqueKey,
    (SELECT BatchClaimKey FROM ApplicationClaims WHERE ClaimKey = @ClaimKey));
SELECT last_insert_rowid() AS "@ClaimKey";
