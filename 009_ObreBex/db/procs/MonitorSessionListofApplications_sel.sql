-- The list of a session's applications for the agency.
SELECT ms.SessionKey, ms.SessionTitle, g.AgencyName, sa.ApplicationKey, h.LastName || ', ' || h.FirstName AS HOHName,
    a.dteApplication, l.LocationDesc, s.CodeDescription AS StatusDesc, sa.Income, sa.MatrixPoints, a.BenefitRegular
FROM MonitorSessions ms
JOIN MonitorSessionApplications sa ON sa.SessionKey = ms.SessionKey
JOIN Application a ON a.ApplicationKey = sa.ApplicationKey
LEFT JOIN Agency g ON g.AgencyKey = ms.AgencyKey
LEFT JOIN ApplicationMembers h ON h.ApplicationKey = a.ApplicationKey AND h.IsHOH = 1
LEFT JOIN AgencyLocations l ON l.AgencyLocationKey = a.LocationKey
LEFT JOIN Codes s ON s.CodeKey = a.EAPApplicationStatus
WHERE ms.SessionKey = @SessionKey ORDER BY h.LastName, h.FirstName;
