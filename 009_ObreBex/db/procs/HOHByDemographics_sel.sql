-- Other applications with a head of household or member who has this name and date of birth, with that member.
SELECT a.ApplicationKey, a.AgencyKey, g.AgencyName, g.EAPContact,
       CASE WHEN a.AgencyKey = @AgencyKey THEN 1 ELSE 0 END AS ForThisAgency,
       COALESCE(h.FirstName, '') || ' ' || COALESCE(h.LastName, '') AS HOHName, h.SSN AS HOHSSN, h.DOB AS HOHDOB, h.PersonKey AS HOHPersonKey,
       COALESCE(a.HouseNmbr, '') AS HouseNmbr, COALESCE(a.Address1, '') AS Address1,
       COALESCE(a.Address2, '') AS Address2, COALESCE(a.City, '') AS City, COALESCE(a.State, '') AS State,
       COALESCE(a.ZipCode, '') AS ZipCode, COALESCE(a.Zip4, '') AS Zip4, a.dteApplication, a.ProgramYear,
       COALESCE(s.CodeName, '') AS AppStatus,
       m.FirstName || ' ' || m.LastName AS MemberName, m.SSN AS MemberSSN, m.DOB AS MemberDOB, m.PersonKey AS MemberPersonKey
FROM Application a
JOIN ApplicationMembers h ON h.ApplicationKey = a.ApplicationKey AND h.IsHOH = 1
LEFT JOIN Agency g ON g.AgencyKey = a.AgencyKey
LEFT JOIN Codes s ON s.CodeKey = a.EAPApplicationStatus
JOIN ApplicationMembers m ON m.ApplicationKey = a.ApplicationKey
WHERE lower(m.FirstName) = lower(@FirstName) AND lower(m.LastName) = lower(@LastName) AND date(m.DOB) = date(@DOB)
  AND a.ApplicationKey <> COALESCE(@AppKeyToSkip, 0)
  AND (COALESCE(@JustThisAgency, 0) = 0 OR a.AgencyKey = @AgencyKey)
  AND (@ProgramYear IS NULL OR a.ProgramYear = @ProgramYear)
ORDER BY a.dteApplication DESC;
