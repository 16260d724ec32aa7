-- The agency's applications with a member whose SSN is on another application of the same program
-- year.
SELECT DISTINCT m.SSN, r.HOHName, m.FirstName || ' ' || m.LastName AS MemberName, r.Address1, r.ZipCode, r.ApplicationDate, r.ProgramYear
FROM rptApplicants r
JOIN ApplicationMembers m ON m.ApplicationKey = r.ApplicationKey
WHERE r.AgencyKey = @AgencyKey AND COALESCE(m.SSN, '') <> ''
  AND EXISTS (SELECT 1 FROM ApplicationMembers m2 JOIN Application a2 ON a2.ApplicationKey = m2.ApplicationKey
              WHERE m2.SSN = m.SSN AND m2.ApplicationKey <> r.ApplicationKey AND a2.ProgramYear = r.ProgramYear)
ORDER BY m.SSN, r.HOHName;
