-- A transmitted claim's amount, account and premise as the vendor corrected them; a value not
-- sent keeps the stored one.
UPDATE ApplicationClaims SET ClaimAmount = COALESCE(@ClaimAmount, ClaimAmount), AccountNmbr = COALESCE(@AccountNmbr, AccountNmbr),
    PremiseCode = COALESCE(@PremiseCode, PremiseCode)
WHERE ClaimKey = @ClaimKey;
