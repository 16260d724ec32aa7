-- One claim of a batch for an application, billed to its head of household; its status is the
-- claim status code Active.
INSERT INTO ApplicationClaims (ApplicationKey, LocationKey, EAPVendorKey, EAPFPKey, ClaimTypeCK, ClaimStatusCK, UserKey,
    BillToName, BillToFirstName, BillToLastName, AccountNmbr, PremiseCode, dteClaim, ClaimAmount, TaxAmount, UnitCount, HasTaxAmount,
    BatchClaimKey, UniqueKey)
SELECT @ApplicationKey, @LocationKey, @EAPVendorKey, @EAPFPKey, @ClaimTypeCK,
    (SELECT CodeKey FROM Codes WHERE CategoryKey = 10 AND CodeName = 'ACT'), @UserKey,
    TRIM(COALESCE(@BillToFirstName, '') || ' ' || COALESCE(@BillToLastName, '')), @BillToFirstName, @BillToLastName,
    @AccountNmbr, @PremiseCode, @dteClaim, @ClaimAmount, 0, @UnitCount, 0, @BatchClaimKey, lower(hex(randomblob(16)));
SELECT last_insert_rowid() AS "@ClaimKey";
