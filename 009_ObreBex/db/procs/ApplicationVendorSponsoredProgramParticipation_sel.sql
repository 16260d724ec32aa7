-- The vendor-sponsored programs the household of an application (its head of household's SSN) takes part
-- in, on applications of the agency, by program year.
SELECT a.ApplicationKey, a.ProgramYear, a.VendorSponsoredProgramKey, v.ProgramName
FROM Application a
JOIN ApplicationMembers h ON h.ApplicationKey = a.ApplicationKey AND h.IsHOH = 1
LEFT JOIN VendorSponsoredPrograms v ON v.VendorSponsoredProgramKey = a.VendorSponsoredProgramKey
WHERE COALESCE(a.VendorSponsoredProgramKey, 0) <> 0 AND a.AgencyKey = @AgencyKey
  AND h.SSN IN (SELECT SSN FROM ApplicationMembers WHERE ApplicationKey = @ApplicationKey AND IsHOH = 1);
