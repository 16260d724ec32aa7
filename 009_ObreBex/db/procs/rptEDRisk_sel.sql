-- The agency's households with elderly (60 and over), disabled or at-risk (a child under 6)
-- members, of the kinds asked for (@AllRecords = 1: every kind ticked; 0: any of them), taken
-- in a date range and program year at the locations listed.
WITH ed AS (
  SELECT r.*,
    (SELECT COUNT(*) FROM ApplicationMembers m WHERE m.ApplicationKey = r.ApplicationKey AND (julianday('now') - julianday(m.DOB)) / 365.25 >= 60) AS ElderlyMembers,
    (SELECT COUNT(*) FROM ApplicationMembers m WHERE m.ApplicationKey = r.ApplicationKey AND m.Disabled = 1) AS DisabledMembers,
    (SELECT COUNT(*) FROM ApplicationMembers m WHERE m.ApplicationKey = r.ApplicationKey AND (julianday('now') - julianday(m.DOB)) / 365.25 < 6) AS ChildrenUnder6
  FROM rptApplicants r
  WHERE (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND (@LocationKeys IS NULL OR instr(',' || @LocationKeys || ',', ',' || r.LocationKey || ',') > 0))
SELECT HOHName, Address1, City, ZipCode, PhoneArea, PhoneNmbr, LocationDesc, ApplicationDate, ElderlyMembers, DisabledMembers, ChildrenUnder6
FROM ed
WHERE (COALESCE(@ProgramYear, 0) <= 0 OR ProgramYear = @ProgramYear)
  AND (@StartDate IS NULL OR date(ApplicationDate) >= date(@StartDate)) AND (@EndDate IS NULL OR date(ApplicationDate) <= date(@EndDate))
  AND (CASE WHEN COALESCE(@AllRecords, 0) = 1
         THEN (@Elderly = 0 OR ElderlyMembers > 0) AND (@Disabled = 0 OR DisabledMembers > 0) AND (@AtRisk = 0 OR ChildrenUnder6 > 0)
         ELSE (@Elderly = 1 AND ElderlyMembers > 0) OR (@Disabled = 1 AND DisabledMembers > 0) OR (@AtRisk = 1 AND ChildrenUnder6 > 0) END)
ORDER BY HOHName;
