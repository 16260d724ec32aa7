-- The agency's applications at the street address and ZIP code of another application of the same
-- program year.
SELECT r.Address1, r.HouseNmbr, r.ZipCode, r.HOHName, r.ApplicationDate, r.ProgramYear
FROM rptApplicants r
WHERE r.AgencyKey = @AgencyKey
  AND EXISTS (SELECT 1 FROM Application a2 WHERE a2.ApplicationKey <> r.ApplicationKey AND a2.ProgramYear = r.ProgramYear
              AND lower(COALESCE(a2.HouseNmbr, '') || ' ' || a2.Address1) = lower(COALESCE(r.HouseNmbr, '') || ' ' || r.Address1)
              AND a2.ZipCode = r.ZipCode)
ORDER BY r.Address1, r.HOHName;
