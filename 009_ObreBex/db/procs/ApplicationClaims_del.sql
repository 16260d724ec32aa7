-- Removes one claim.
DELETE FROM ApplicationClaims WHERE ClaimKey = @ClaimKey;
