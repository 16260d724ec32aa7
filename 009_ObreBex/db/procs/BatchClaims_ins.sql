-- A batch of claims by its name (made once; a later part of the same batch adds to its totals).
INSERT INTO BatchClaims (BatchClaimID, AgencyKey, UserKey, dteCreated, TtlClaims, TtlAllocatedAmt)
SELECT @BatchClaimID, @AgencyKey, @UserKey, datetime('now', 'localtime'), @TtlClaims, @TtlAllocatedAmt
WHERE NOT EXISTS (SELECT 1 FROM BatchClaims WHERE BatchClaimID = @BatchClaimID);
SELECT BatchClaimKey AS "@BatchClaimKey" FROM BatchClaims WHERE BatchClaimID = @BatchClaimID;
