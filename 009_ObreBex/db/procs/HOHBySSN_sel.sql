-- Other applications whose head of household has this SSN.
SELECT a.ApplicationKey, a.AgencyKey, g.AgencyName, g.EAPContact,
       CASE WHEN a.AgencyKey = @AgencyKey THEN 1 ELSE 0 END AS ForThisAgency,
       h.FirstName || ' ' || h.LastName AS HOHName, h.SSN AS HOHSSN, h.DOB AS HOHDOB, h.PersonKey AS HOHPersonKey,
       a.HouseNmbr, a.Address1, a.Address2, a.City, a.State, a.ZipCode, a.Zip4, a.dteApplication, a.ProgramYear,
       COALESCE(s.CodeName, '') AS AppStatus
FROM Application a
JOIN ApplicationMembers h ON h.ApplicationKey = a.ApplicationKey AND h.IsHOH = 1
LEFT JOIN Agency g ON g.AgencyKey = a.AgencyKey
LEFT JOIN Codes s ON s.CodeKey = a.EAPApplicationStatus
WHERE h.SSN = @SSN
  AND a.ApplicationKey <> COALESCE(@AppKeyToSkip, 0)
  AND (COALESCE(@JustThisAgency, 0) = 0 OR a.AgencyKey = @AgencyKey)
  AND (@ProgramYear IS NULL OR a.ProgramYear = @ProgramYear)
ORDER BY a.dteApplication DESC;
