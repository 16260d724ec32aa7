-- The agency's households given a second claim of a fund program within @DateDifference days of an
-- earlier one, both in a date range.
SELECT r.HOHName, r.Address1, r.ZipCode, c.dteClaim AS FirstClaimDate, c.ClaimAmount AS FirstClaimAmount,
    c2.dteClaim AS SecondClaimDate, c2.ClaimAmount AS SecondClaimAmount,
    CAST(julianday(c2.dteClaim) - julianday(c.dteClaim) AS INTEGER) AS DaysBetween
FROM ApplicationClaims c
JOIN ApplicationClaims c2 ON c2.ApplicationKey = c.ApplicationKey AND c2.EAPFPKey = c.EAPFPKey
    AND julianday(c2.dteClaim) > julianday(c.dteClaim)
    AND julianday(c2.dteClaim) - julianday(c.dteClaim) <= @DateDifference
JOIN rptApplicants r ON r.ApplicationKey = c.ApplicationKey
WHERE (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND c.EAPFPKey = @EAPFPKey AND (@StartDate IS NULL OR date(c.dteClaim) >= date(@StartDate)) AND (@EndDate IS NULL OR date(c.dteClaim) <= date(@EndDate))
  AND (@StartDate IS NULL OR date(c2.dteClaim) >= date(@StartDate)) AND (@EndDate IS NULL OR date(c2.dteClaim) <= date(@EndDate))
ORDER BY r.HOHName, c.dteClaim;
