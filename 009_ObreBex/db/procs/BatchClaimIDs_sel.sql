-- The agency's batches of claims, or the one named @BatchClaimID ('' for all).
SELECT BatchClaimKey, BatchClaimID, AgencyKey, UserKey, dteCreated, TtlClaims, TtlAllocatedAmt
FROM BatchClaims
WHERE (COALESCE(@BatchClaimID, '') = '' AND AgencyKey = @AgencyKey) OR BatchClaimID = @BatchClaimID
ORDER BY BatchClaimID;
