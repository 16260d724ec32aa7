-- The summary letter of a session: the header (agency, contact, visit), the findings by category
-- with their severity, and the required actions of the categories with a finding.
SELECT ms.SessionKey, ms.SessionTitle, g.AgencyName, g.EAPContact, g.HouseNmbr || ' ' || g.Address1 AS Address, g.City, g.State,
    g.ZipCode, ms.DateOnSite, ms.SuggestedImprovements, ms.ResponseRequiredBy
FROM MonitorSessions ms LEFT JOIN Agency g ON g.AgencyKey = ms.AgencyKey
WHERE ms.SessionKey = @SessionKey;
SELECT f.SessionKey, f.CategoryKey, c.CategoryName, s.SeverityText
FROM MonitorFindings f
LEFT JOIN MonitorCategories c ON c.CategoryKey = f.CategoryKey
LEFT JOIN MonitorSeverityTypes s ON s.SeverityKey = f.SeverityKey
WHERE f.SessionKey = @SessionKey ORDER BY c.CategoryName;
SELECT r.CategoryKey, r.RequiredActionKey, r.ActionText
FROM MonitorRequiredActions r
WHERE r.SessionKey = @SessionKey AND r.CategoryKey IN (SELECT CategoryKey FROM MonitorFindings WHERE SessionKey = @SessionKey)
ORDER BY r.RequiredActionKey;
