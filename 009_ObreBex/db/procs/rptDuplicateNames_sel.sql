-- The agency's applications whose head of household has the name and birth date of the head of
-- household of another application of the same program year.
SELECT r.HOHName, r.DOB, r.Address1, r.ZipCode, r.ApplicationDate, r.ProgramYear
FROM rptApplicants r
WHERE r.AgencyKey = @AgencyKey
  AND EXISTS (SELECT 1 FROM rptApplicants r2 WHERE r2.ApplicationKey <> r.ApplicationKey AND r2.ProgramYear = r.ProgramYear
              AND lower(r2.FirstName) = lower(r.FirstName) AND lower(r2.LastName) = lower(r.LastName) AND date(r2.DOB) = date(r.DOB))
ORDER BY r.HOHName;
