-- The agency's households with elderly or disabled members that own their home, at the locations
-- listed.
WITH ed AS (
  SELECT r.*,
    (SELECT COUNT(*) FROM ApplicationMembers m WHERE m.ApplicationKey = r.ApplicationKey AND (julianday('now') - julianday(m.DOB)) / 365.25 >= 60) AS ElderlyMembers,
    (SELECT COUNT(*) FROM ApplicationMembers m WHERE m.ApplicationKey = r.ApplicationKey AND m.Disabled = 1) AS DisabledMembers,
    (SELECT COUNT(*) FROM ApplicationMembers m WHERE m.ApplicationKey = r.ApplicationKey AND (julianday('now') - julianday(m.DOB)) / 365.25 < 6) AS ChildrenUnder6
  FROM rptApplicants r
  WHERE (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND (@LocationKeys IS NULL OR instr(',' || @LocationKeys || ',', ',' || r.LocationKey || ',') > 0))
SELECT HOHName, Address1, City, ZipCode, LocationDesc, ElderlyMembers, DisabledMembers
FROM ed
WHERE (ElderlyMembers > 0 OR DisabledMembers > 0)
  AND OwnershipCK IN (SELECT CodeKey FROM Codes WHERE CategoryKey = 17 AND CodeName = 'OWN')
ORDER BY HOHName;
