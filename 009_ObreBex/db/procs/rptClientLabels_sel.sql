-- Mailing labels of the agency's applicants of its current program year who applied as asked:
-- "OFFC" at the office, "MAIL" by mail, "HOME" homebound, "ALL" any way - at the locations listed.
SELECT r.HOHName, COALESCE(r.HouseNmbr || ' ', '') || r.Address1 AS Address1, r.Address2,
    r.City || ', ' || r.State || ' ' || r.ZipCode AS CityStateZip, r.ZipCode
FROM rptApplicants r
WHERE r.AgencyKey = @AgencyKey
  AND r.ProgramYear = (SELECT CurrentProgramYear FROM Agency WHERE AgencyKey = @AgencyKey)
  AND (COALESCE(@ReportType, 'ALL') = 'ALL' OR r.AppliedAt = @ReportType)
  AND (@LocationKeys IS NULL OR instr(',' || @LocationKeys || ',', ',' || r.LocationKey || ',') > 0)
ORDER BY r.HOHName;
