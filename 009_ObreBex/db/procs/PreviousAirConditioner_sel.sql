-- @dteClaim: the last air conditioner claim (claim type internal ID 48) on another application whose head
-- of household has this SSN (none: NULL).
SELECT MAX(c.dteClaim) AS "@dteClaim"
FROM ApplicationClaims c JOIN Application a ON a.ApplicationKey = c.ApplicationKey
JOIN ApplicationMembers h ON h.ApplicationKey = a.ApplicationKey AND h.IsHOH = 1
WHERE a.ApplicationKey <> COALESCE(@ApplicationKey, 0) AND h.SSN = @HOHSSN
  AND c.ClaimTypeCK IN (SELECT CodeKey FROM Codes WHERE InternalID = 48);
