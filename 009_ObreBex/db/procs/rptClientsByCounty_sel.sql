-- The applicants of the agencies and counties listed, taken in a date range and program year.
SELECT r.CountyName, r.HOHName, r.Address1, r.City, r.ZipCode, r.ApplicationDate, r.StatusDesc, r.AgencyName
FROM rptApplicants r
WHERE (@AgencyKeys IS NULL OR instr(',' || @AgencyKeys || ',', ',' || r.AgencyKey || ',') > 0)
  AND (@CountyKeys IS NULL OR instr(',' || @CountyKeys || ',', ',' || r.CountyKey || ',') > 0)
  AND (COALESCE(@ProgramYear, 0) <= 0 OR r.ProgramYear = @ProgramYear)
  AND (@StartDate IS NULL OR date(r.ApplicationDate) >= date(@StartDate)) AND (@EndDate IS NULL OR date(r.ApplicationDate) <= date(@EndDate))
ORDER BY r.CountyName, r.HOHName;
