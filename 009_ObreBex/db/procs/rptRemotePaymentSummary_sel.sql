-- Per location of the agency: the claims made there, paid and not yet paid.
SELECT l.LocationDesc, COUNT(c.ClaimKey) AS ClaimCount,
    SUM(CASE WHEN c.dtePaid IS NULL THEN 0 ELSE c.ClaimAmount END) AS PaidAmount,
    SUM(CASE WHEN c.dtePaid IS NULL THEN c.ClaimAmount ELSE 0 END) AS UnpaidAmount
FROM AgencyLocations l
JOIN ApplicationClaims c ON c.LocationKey = l.AgencyLocationKey
WHERE l.AgencyKey = @AgencyKey
GROUP BY l.AgencyLocationKey
ORDER BY l.LocationDesc;
