-- The agency's households with elderly or disabled members that have an electric vendor, at the
-- locations listed.
WITH ed AS (
  SELECT r.*,
    (SELECT COUNT(*) FROM ApplicationMembers m WHERE m.ApplicationKey = r.ApplicationKey AND (julianday('now') - julianday(m.DOB)) / 365.25 >= 60) AS ElderlyMembers,
    (SELECT COUNT(*) FROM ApplicationMembers m WHERE m.ApplicationKey = r.ApplicationKey AND m.Disabled = 1) AS DisabledMembers,
    (SELECT COUNT(*) FROM ApplicationMembers m WHERE m.ApplicationKey = r.ApplicationKey AND (julianday('now') - julianday(m.DOB)) / 365.25 < 6) AS ChildrenUnder6
  FROM rptApplicants r
  WHERE (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND (@LocationKeys IS NULL OR instr(',' || @LocationKeys || ',', ',' || r.LocationKey || ',') > 0))
SELECT ed.HOHName, ed.Address1, ed.City, ed.ZipCode, ed.LocationDesc, v.VendorName, ed.ElectricAccountNumber, ed.ElderlyMembers, ed.DisabledMembers
FROM ed
JOIN EAPVendor v ON v.EAPVendorKey = ed.ElectricEAPVendorKey
WHERE ed.ElderlyMembers > 0 OR ed.DisabledMembers > 0
ORDER BY ed.HOHName;
