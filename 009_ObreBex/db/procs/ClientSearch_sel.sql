-- The client search: the people (household members) matching the SSN, names and address given (an empty
-- criterion matches all; names and street match from their start), then their applications (PersonKey
-- joins the two). Only the current program year when @OnlyCurrentFiscalYear, only heads of household when
-- @OnlyHOH, only the agency's applications unless the user is a state user. MaskedSSN, which the search
-- grid shows, keeps the last four digits of a nine-digit SSN (as the member's SSNMaskedFormatted).
SELECT DISTINCT m.PersonKey, m.LastName, m.FirstName, m.SSN,
       CASE WHEN length(m.SSN) = 9 THEN '***-**-' || substr(m.SSN, 6, 4) ELSE m.SSN END AS MaskedSSN, m.DOB
FROM ApplicationMembers m JOIN Application a ON a.ApplicationKey = m.ApplicationKey
WHERE (COALESCE(@SSN, '') = '' OR m.SSN = @SSN)
  AND (COALESCE(@FirstName, '') = '' OR lower(m.FirstName) LIKE lower(@FirstName) || '%')
  AND (COALESCE(@LastName, '') = '' OR lower(m.LastName) LIKE lower(@LastName) || '%')
  AND (COALESCE(@HouseNmbr, '') = '' OR a.HouseNmbr = @HouseNmbr)
  AND (COALESCE(@StreetAddress, '') = '' OR lower(a.Address1) LIKE lower(@StreetAddress) || '%')
  AND (COALESCE(@OnlyHOH, 0) = 0 OR m.IsHOH = 1)
  AND (COALESCE(@OnlyCurrentFiscalYear, 0) = 0 OR a.ProgramYear IN
       (SELECT ProgramYear FROM ProgramYears WHERE date('now', 'localtime') BETWEEN date(StartDate) AND date(EndDate)))
  AND (COALESCE(@IsState, 0) = 1 OR a.AgencyKey = @AgencyKey)
ORDER BY m.LastName, m.FirstName;
SELECT a.ApplicationKey, m.PersonKey, u.ApplicationKey AS AuditKey, a.dteApplication, a.ProgramYear, a.HouseNmbr, a.Address1,
       a.Address2, a.City, m.IsHOH
FROM ApplicationMembers m JOIN Application a ON a.ApplicationKey = m.ApplicationKey
LEFT JOIN ApplicationAudits u ON u.ApplicationKey = a.ApplicationKey
WHERE m.PersonKey IN (
    SELECT m2.PersonKey FROM ApplicationMembers m2 JOIN Application a2 ON a2.ApplicationKey = m2.ApplicationKey
    WHERE (COALESCE(@SSN, '') = '' OR m2.SSN = @SSN)
      AND (COALESCE(@FirstName, '') = '' OR lower(m2.FirstName) LIKE lower(@FirstName) || '%')
      AND (COALESCE(@LastName, '') = '' OR lower(m2.LastName) LIKE lower(@LastName) || '%')
      AND (COALESCE(@HouseNmbr, '') = '' OR a2.HouseNmbr = @HouseNmbr)
      AND (COALESCE(@StreetAddress, '') = '' OR lower(a2.Address1) LIKE lower(@StreetAddress) || '%')
      AND (COALESCE(@OnlyHOH, 0) = 0 OR m2.IsHOH = 1))
  AND (COALESCE(@OnlyHOH, 0) = 0 OR m.IsHOH = 1)
  AND (COALESCE(@OnlyCurrentFiscalYear, 0) = 0 OR a.ProgramYear IN
       (SELECT ProgramYear FROM ProgramYears WHERE date('now', 'localtime') BETWEEN date(StartDate) AND date(EndDate)))
  AND (COALESCE(@IsState, 0) = 1 OR a.AgencyKey = @AgencyKey)
ORDER BY a.dteApplication DESC;
