-- Per county the agency serves, its applications of the agency's current program year: taken,
-- approved, households with claims and the amount claimed.
SELECT n.CountyName,
    (SELECT COUNT(*) FROM Application a WHERE a.AgencyKey = ac.AgencyKey AND a.CountyKey = ac.CountyKey AND a.ProgramYear = g.CurrentProgramYear) AS Applications,
    (SELECT COUNT(*) FROM Application a WHERE a.AgencyKey = ac.AgencyKey AND a.CountyKey = ac.CountyKey AND a.ProgramYear = g.CurrentProgramYear
        AND a.EAPApplicationStatus IN (SELECT CodeKey FROM Codes WHERE CategoryKey = 29 AND CodeName = 'APP')) AS Approved,
    (SELECT COUNT(DISTINCT a.ApplicationKey) FROM Application a JOIN ApplicationClaims c ON c.ApplicationKey = a.ApplicationKey
        WHERE a.AgencyKey = ac.AgencyKey AND a.CountyKey = ac.CountyKey AND a.ProgramYear = g.CurrentProgramYear) AS HouseholdsServed,
    (SELECT COALESCE(SUM(c.ClaimAmount), 0) FROM Application a JOIN ApplicationClaims c ON c.ApplicationKey = a.ApplicationKey
        WHERE a.AgencyKey = ac.AgencyKey AND a.CountyKey = ac.CountyKey AND a.ProgramYear = g.CurrentProgramYear) AS ClaimAmount
FROM AgencyCounties ac
JOIN Agency g ON g.AgencyKey = ac.AgencyKey
JOIN Counties n ON n.CountyKey = ac.CountyKey
WHERE ac.AgencyKey = @AgencyKey
ORDER BY n.CountyName;
