-- The applications given one action in a date range, of a program year, at the locations listed.
SELECT r.HOHName, r.Address1, r.ZipCode, r.LocationDesc, x.ActionDescription, a.dteAction, a.Notes
FROM ApplicationActions a
JOIN rptApplicants r ON r.ApplicationKey = a.ApplicationKey
LEFT JOIN AgencyActions x ON x.ActionKey = a.ActionKey
WHERE a.ActionKey = @ActionKey AND (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND (COALESCE(@ProgramYear, 0) <= 0 OR r.ProgramYear = @ProgramYear)
  AND (@LocationKeys IS NULL OR instr(',' || @LocationKeys || ',', ',' || r.LocationKey || ',') > 0)
  AND (@StartDate IS NULL OR date(a.dteAction) >= date(@StartDate)) AND (@EndDate IS NULL OR date(a.dteAction) <= date(@EndDate))
ORDER BY a.dteAction, r.HOHName;
