-- What the audit pull of an agency offers: its counties, its sites, the application statuses and
-- its intake workers.
SELECT c.CountyKey, c.CountyName FROM Counties c JOIN AgencyCounties ac ON ac.CountyKey = c.CountyKey
WHERE ac.AgencyKey = @AgencyKey ORDER BY c.CountyName;
SELECT AgencyLocationKey, LocationDesc FROM AgencyLocations WHERE AgencyKey = @AgencyKey ORDER BY LocationDesc;
SELECT CodeKey, CodeName, CASE WHEN InternalID = 160 THEN 1 ELSE 0 END AS ApprovedStatus FROM Codes WHERE CategoryKey = 29 ORDER BY ListOrder;
SELECT UserKey, FirstName || ' ' || LastName AS FullName FROM Users WHERE AgencyKey = @AgencyKey ORDER BY LastName, FirstName;
